' Declares the WCF service contract a client uses to call one remote service; the interface has no
' logic and only fixes how each call becomes a SOAP message and how the reply is read back. Each
' operation appears as a synchronous method plus a Begin/End pair in the asynchronous programming
' model, and all three forms share one Action and ReplyAction, so they describe the same message
' exchange. Arguments are plain scalars, DataSets, or single request objects whose types are
' declared elsewhere, and several operations also send a ByRef message string back in the reply.
' Serialization uses XmlSerializer, so parameter names, order and types together make up the
' agreement with the server.
Imports System
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace CloudRMServisi3
    
    ''' <summary>
    ''' ConfigurationName is the key that an endpoint's contract setting in configuration must
    ''' match, so the interface can be renamed or moved as long as this string stays the same. No
    ''' Namespace is given, so the contract uses the WCF default namespace, which is also the prefix
    ''' of every Action string below. The server dispatches on Action strings, so a typo in one
    ''' routes the call to no operation or to a different one. With XmlSerializer, parameter names
    ''' become XML element names, so renaming a parameter changes the message even when its type
    ''' stays the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi3.ICloudRMServisi3")>  _
    Public Interface ICloudRMServisi3
        
        ''' <summary>
        ''' XmlSerializerFormat replaces the default DataContractSerializer for this operation, and
        ''' SupportFaults:=true makes fault details use XmlSerializer as well. The call sends two
        ''' Strings and an Integer and blocks until a single String reply arrives; a SOAP fault from
        ''' the server is thrown as an exception from this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_RazduziHotel", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_RazduziHotelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_RazduziHotel(ByVal FirmaID As String, ByVal FazID As Integer, ByVal KontoPar As String) As String
        
        ''' <summary>
        ''' Begin half of the same operation: AsyncPattern:=true together with the identical Action
        ''' and ReplyAction makes WCF merge it with the synchronous declaration, so both send the
        ''' same request. It returns at once with an IAsyncResult; callback runs when the reply
        ''' arrives, and asyncState comes back unchanged through IAsyncResult.AsyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_RazduziHotel", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_RazduziHotelResponse")>  _
        Function BeginFakture_RazduziHotel(ByVal FirmaID As String, ByVal FazID As Integer, ByVal KontoPar As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by the matching Begin call. It waits until the
        ''' reply is in, then yields the String result or throws the fault or communication error
        ''' that the synchronous call would have thrown. Calling End once for each Begin is the rule
        ''' of this pattern.
        ''' </summary>
        Function EndFakture_RazduziHotel(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes only the FirmaID and FazID pair that also opens Fakture_RazduziHotel, and returns
        ''' a String. The two values travel as separate XML elements named after the parameters, in
        ''' this order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSrodneStavke", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSrodneStavkeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_SpojiSrodneStavke(ByVal FirmaID As String, ByVal FazID As Integer) As String
        
        ''' <summary>
        ''' As with every Begin method in this interface, callback and asyncState follow the
        ''' operation's own parameters; WCF leaves them out when building the message, so the server
        ''' receives only FirmaID and FazID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSrodneStavke", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSrodneStavkeResponse")>  _
        Function BeginFakture_SpojiSrodneStavke(ByVal FirmaID As String, ByVal FazID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakture_SpojiSrodneStavke(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Sends FocusedStaID and VD as Integers plus NizStavki, several items packed into one
        ''' String. The packing format is agreed with the server and the contract does not check it,
        ''' so the String is not validated before it is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiUFokusiranuStavku", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiUFokusiranuStavkuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_SpojiUFokusiranuStavku(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiUFokusiranuStavku", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiUFokusiranuStavkuResponse")>  _
        Function BeginFakture_SpojiUFokusiranuStavku(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakture_SpojiUFokusiranuStavku(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Has exactly the same parameter names and types as Fakture_SpojiUFokusiranuStavku; only
        ''' the Action and ReplyAction tell the server which of the two is meant. A declaration
        ''' copied from one to the other with an unchanged Action would compile and run but invoke
        ''' the other server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSelektirane", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSelektiraneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_SpojiSelektirane(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSelektirane", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiSelektiraneResponse")>  _
        Function BeginFakture_SpojiSelektirane(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String produced by the server. Like every End method here, it takes the
        ''' IAsyncResult as its last parameter, which WCF requires for the End half of an
        ''' asynchronous pair.
        ''' </summary>
        Function EndFakture_SpojiSelektirane(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same FirmaID and FazID shape and String result as Fakture_SpojiSrodneStavke; the two are
        ''' told apart solely by their Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiIsteSifre", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiIsteSifreResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_SpojiIsteSifre(ByVal FirmaID As String, ByVal FazID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiIsteSifre", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_SpojiIsteSifreResponse")>  _
        Function BeginFakture_SpojiIsteSifre(ByVal FirmaID As String, ByVal FazID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakture_SpojiIsteSifre(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Unlike the scalar operations above, this one sends a single ServisiRequestSaDatum object
        ''' and receives a ServisiResponse, so the message body is whatever those types serialize
        ''' to. The same request type also feeds Kalkulacije_GridStavkeIzNarudzbi and
        ''' RadniNalozi_ServisPoProdajiGrid, so changing it alters three messages at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Rascjep_OstaliPoProdaji", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Rascjep_OstaliPoProdajiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rascjep_OstaliPoProdaji(ByVal request As ServisiRequestSaDatum) As ServisiResponse
        
        ''' <summary>
        ''' The asynchronous form keeps the request object as its only business argument, so moving
        ''' a caller between synchronous and Begin/End calls needs no change to how the request is
        ''' built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Rascjep_OstaliPoProdaji", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Rascjep_OstaliPoProdajiResponse")>  _
        Function BeginRascjep_OstaliPoProdaji(ByVal request As ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRascjep_OstaliPoProdaji(ByVal result As System.IAsyncResult) As ServisiResponse
        
        ''' <summary>
        ''' Skladiste and VD are Short, so values outside -32768 to 32767 cannot be passed. With
        ''' Option Strict Off, an Integer of 40000 handed in throws OverflowException on the client
        ''' before any message is sent. xDS is serialized as XML together with its schema, NaDan as
        ''' a dateTime and poNCCjenovnik as a Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Rascjep_Transformacija", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Rascjep_TransformacijaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rascjep_Transformacija(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal xDS As DataSet, ByVal NaDan As Date, ByVal poNCCjenovnik As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Rascjep_Transformacija", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Rascjep_TransformacijaResponse")>  _
        Function BeginRascjep_Transformacija(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal xDS As DataSet, ByVal NaDan As Date, ByVal poNCCjenovnik As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Only the String comes back. The DataSet passed to Begin is an input and is not part of
        ''' the reply, so any change the server makes to its copy is not visible to the caller.
        ''' </summary>
        Function EndRascjep_Transformacija(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' First of four operations that take a MobilniCitaciReq and return a ServisiResponse; the
        ''' others are Kalkulacije_MobilniCitaci, Fakture_MobilniCitaci and
        ''' Prijenosnice_MobilniCitaci. Their types are identical, so the Action is the only thing
        ''' in the contract that separates them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Inventure_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Inventure_MobilniCitaciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventure_MobilniCitaci(ByVal request As MobilniCitaciReq) As ServisiResponse
        
        ''' <summary>
        ''' Begin only starts the exchange. If the caller passes Nothing as callback, it must still
        ''' call End itself later, and End then waits for the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Inventure_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Inventure_MobilniCitaciResponse")>  _
        Function BeginInventure_MobilniCitaci(ByVal request As MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse that XmlSerializer rebuilds from the reply: it creates the
        ''' object with its default constructor and sets only the members present in the XML, so
        ''' members missing from the reply keep their constructor values.
        ''' </summary>
        Function EndInventure_MobilniCitaci(ByVal result As System.IAsyncResult) As ServisiResponse
        
        ''' <summary>
        ''' Shares MobilniCitaciReq with three sibling operations, so a change to that type made for
        ''' this operation's needs also changes what the siblings send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_MobilniCitaciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacije_MobilniCitaci(ByVal request As MobilniCitaciReq) As ServisiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_MobilniCitaciResponse")>  _
        Function BeginKalkulacije_MobilniCitaci(ByVal request As MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKalkulacije_MobilniCitaci(ByVal result As System.IAsyncResult) As ServisiResponse
        
        ''' <summary>
        ''' Third member of the MobilniCitaciReq group. Its synchronous, Begin and End forms must
        ''' keep the same Action text; otherwise WCF sees a synchronous and an asynchronous method
        ''' with the same name but different actions and rejects the contract when it builds the
        ''' description.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_MobilniCitaciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_MobilniCitaci(ByVal request As MobilniCitaciReq) As ServisiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_MobilniCitaciResponse")>  _
        Function BeginFakture_MobilniCitaci(ByVal request As MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakture_MobilniCitaci(ByVal result As System.IAsyncResult) As ServisiResponse
        
        ''' <summary>
        ''' Last of the MobilniCitaciReq group; the request object is built the same way for all
        ''' four, so choosing among them comes down to choosing the method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Prijenosnice_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Prijenosnice_MobilniCitaciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_MobilniCitaci(ByVal request As MobilniCitaciReq) As ServisiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Prijenosnice_MobilniCitaci", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Prijenosnice_MobilniCitaciResponse")>  _
        Function BeginPrijenosnice_MobilniCitaci(ByVal request As MobilniCitaciReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPrijenosnice_MobilniCitaci(ByVal result As System.IAsyncResult) As ServisiResponse
        
        ''' <summary>
        ''' Uses a request type and a response type that belong to this one operation, so its
        ''' message shape can change without touching the others. The reply is the whole
        ''' Report_PrometFakturaByteResponse object, and callers read results from its members
        ''' rather than from a plain return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_PrometFakturaByte(ByVal request As Report_PrometFakturaByteRequest) As Report_PrometFakturaByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByteResponse")>  _
        Function BeginReport_PrometFakturaByte(ByVal request As Report_PrometFakturaByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_PrometFakturaByte(ByVal result As System.IAsyncResult) As Report_PrometFakturaByteResponse
        
        ''' <summary>
        ''' Has its own pair of types rather than reusing the ones above; the two response classes
        ''' are distinct, so code written for one cannot take the other without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByte_PoDanima", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByte_PoDanimaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_PrometFakturaByte_PoDanima(ByVal request As Report_PrometFakturaByte_PoDanimaRequest) As Report_PrometFakturaByte_PoDanimaResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByte_PoDanima", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_PrometFakturaByte_PoDanimaResponse")>  _
        Function BeginReport_PrometFakturaByte_PoDanima(ByVal request As Report_PrometFakturaByte_PoDanimaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_PrometFakturaByte_PoDanima(ByVal result As System.IAsyncResult) As Report_PrometFakturaByte_PoDanimaResponse
        
        ''' <summary>
        ''' Follows the one-type-pair-per-operation pattern. The Begin and End forms carry the same
        ''' types, so moving a caller to the asynchronous form only splits the call in two without
        ''' changing the data it handles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Report_PrometKalkulacijaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_PrometKalkulacijaByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_PrometKalkulacijaByte(ByVal request As Report_PrometKalkulacijaByteRequest) As Report_PrometKalkulacijaByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Report_PrometKalkulacijaByte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_PrometKalkulacijaByteResponse")>  _
        Function BeginReport_PrometKalkulacijaByte(ByVal request As Report_PrometKalkulacijaByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_PrometKalkulacijaByte(ByVal result As System.IAsyncResult) As Report_PrometKalkulacijaByteResponse
        
        ''' <summary>
        ''' Sends FirmaID and an Integer Skladiste and gets a whole DataSet back; the tables and
        ''' their schema are rebuilt on the client from the XML reply. Oboji_BezStanja further down
        ''' has an identical signature and differs only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Oboji_BezPrometa", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Oboji_BezPrometaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Oboji_BezPrometa(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Oboji_BezPrometa", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Oboji_BezPrometaResponse")>  _
        Function BeginOboji_BezPrometa(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the deserialized DataSet. Any exception raised while receiving or reading the
        ''' reply, including a fault, comes out of this call rather than out of Begin or the
        ''' callback.
        ''' </summary>
        Function EndOboji_BezPrometa(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes FirmaID alone and returns a DataSet; it is the only operation in this contract
        ''' with exactly that shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_Aktiviraj_VratiKoImaNaStanju", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_Aktiviraj_VratiKoImaNaStanjuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Cjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_Aktiviraj_VratiKoImaNaStanju", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_Aktiviraj_VratiKoImaNaStanjuResponse")>  _
        Function BeginCjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCjenovnik_Aktiviraj_VratiKoImaNaStanju(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Reuses ServisiRequestSaDatum from Rascjep_OstaliPoProdaji but replies with a
        ''' ByteResponse, a type shared by many grid and report operations here; the same request
        ''' type therefore maps to two different reply types depending on the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_GridStavkeIzNarudzbi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_GridStavkeIzNarudzbiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacije_GridStavkeIzNarudzbi(ByVal request As ServisiRequestSaDatum) As ByteResponse
        
        ''' <summary>
        ''' asyncState may be any object the caller wants back in the callback; WCF keeps it on the
        ''' client and never puts it into the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_GridStavkeIzNarudzbi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacije_GridStavkeIzNarudzbiResponse")>  _
        Function BeginKalkulacije_GridStavkeIzNarudzbi(ByVal request As ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKalkulacije_GridStavkeIzNarudzbi(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' VS is a Byte, so only 0 to 255 fit, and Skladiste is a Short. nizNarudzbi carries
        ''' several orders in one String while onaJednaNarudzba is a separate Integer, so a single
        ''' request carries both a list and one value; how the server combines them with the
        ''' poStavkama flag is not fixed by the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_ServisIzNarudzbe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_ServisIzNarudzbeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacija_ServisIzNarudzbe(ByVal FirmaID As String, ByVal nizNarudzbi As String, ByVal uZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal poStavkama As Boolean, ByVal onaJednaNarudzba As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_ServisIzNarudzbe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_ServisIzNarudzbeResponse")>  _
        Function BeginKalkulacija_ServisIzNarudzbe(ByVal FirmaID As String, ByVal nizNarudzbi As String, ByVal uZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal poStavkama As Boolean, ByVal onaJednaNarudzba As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKalkulacija_ServisIzNarudzbe(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' VS and Vrsta are adjacent Bytes, so swapping them still compiles. The order of the
        ''' arguments is also the order of the elements in the XML request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_RasporedZavisnihTroskova", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_RasporedZavisnihTroskovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacija_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal Vrsta As Byte) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_RasporedZavisnihTroskova", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Kalkulacija_RasporedZavisnihTroskovaResponse")>  _
        Function BeginKalkulacija_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Byte, ByVal Vrsta As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKalkulacija_RasporedZavisnihTroskova(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Third user of ServisiRequestSaDatum. It shares the ByteResponse reply with
        ''' Kalkulacije_GridStavkeIzNarudzbi, so those two operations have identical types in both
        ''' directions and differ only in Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_ServisPoProdajiGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_ServisPoProdajiGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_ServisPoProdajiGrid(ByVal request As ServisiRequestSaDatum) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_ServisPoProdajiGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_ServisPoProdajiGridResponse")>  _
        Function BeginRadniNalozi_ServisPoProdajiGrid(ByVal request As ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_ServisPoProdajiGrid(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' MaterijalnoSkladiste and SkladisteProizvoda are adjacent Shorts, and VD and Nacin are
        ''' adjacent Bytes; exchanging either pair compiles and still produces valid XML, so the
        ''' caller alone keeps the order right. nizZagsova packs several values into one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_NaOsnovuProdaje", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_NaOsnovuProdajeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_NaOsnovuProdaje(ByVal FirmaID As String, ByVal nizZagsova As String, ByVal naDan As Date, ByVal MaterijalnoSkladiste As Short, ByVal SkladisteProizvoda As Short, ByVal VD As Byte, ByVal Nacin As Byte) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_NaOsnovuProdaje", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_NaOsnovuProdajeResponse")>  _
        Function BeginRadniNalozi_NaOsnovuProdaje(ByVal FirmaID As String, ByVal nizZagsova As String, ByVal naDan As Date, ByVal MaterijalnoSkladiste As Short, ByVal SkladisteProizvoda As Short, ByVal VD As Byte, ByVal Nacin As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_NaOsnovuProdaje(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' sMessage is ByRef, so WCF sends its current value in the request and, when the call
        ''' returns, writes the value from the reply into the caller's variable; the DataSet is the
        ''' return value. A caller that ignores sMessage still transmits whatever the variable
        ''' holds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Normativi_Izlaz", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Normativi_IzlazResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Normativi_Izlaz(ByVal FirmaID As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByRef sMessage As String) As DataSet
        
        ''' <summary>
        ''' sMessage is still ByRef in the Begin form, but the reply has not arrived when Begin
        ''' returns, so the variable keeps its old value; the server's sMessage is obtained only
        ''' through EndNormativi_Izlaz.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Normativi_Izlaz", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Normativi_IzlazResponse")>  _
        Function BeginNormativi_Izlaz(ByVal FirmaID As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' ByRef outputs come before the IAsyncResult in every End method that has them, as the WCF
        ''' asynchronous pattern requires. Here sMessage receives the reply's string and the DataSet
        ''' is returned.
        ''' </summary>
        Function EndNormativi_Izlaz(ByRef sMessage As String, ByVal result As System.IAsyncResult) As DataSet
        
        ''' <summary>
        ''' Returns an Integer and also passes sMessage back ByRef. SaSklad and NaSklad are adjacent
        ''' Shorts, so swapping them compiles, and NacinCijena is a Byte limited to 0 through 255.
        ''' The DataSet, SpojiKolicina and ObrniSkladista all travel in the same request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PrijenosniceIzKorpiServis", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrijenosniceIzKorpiServisResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrijenosniceIzKorpiServis(ByVal FirmaID As String, ByVal DS As DataSet, ByVal SpojiKolicina As Boolean, ByVal SaSklad As Short, ByVal NaSklad As Short, ByVal NacinCijena As Byte, ByVal ObrniSkladista As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PrijenosniceIzKorpiServis", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrijenosniceIzKorpiServisResponse")>  _
        Function BeginPrijenosniceIzKorpiServis(ByVal FirmaID As String, ByVal DS As DataSet, ByVal SpojiKolicina As Boolean, ByVal SaSklad As Short, ByVal NaSklad As Short, ByVal NacinCijena As Byte, ByVal ObrniSkladista As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Delivers both results of the call: the Integer as the return value and sMessage through
        ''' the leading ByRef parameter, which is why this End signature has one more parameter than
        ''' the other End methods that return a plain value.
        ''' </summary>
        Function EndPrijenosniceIzKorpiServis(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Carries two Dates, two adjacent Strings KontoDuguje and KontoPotrazuje, and three
        ''' Shorts; swapping within the String pair or among the Shorts compiles without error. The
        ''' ByRef output is named sMsg here rather than sMessage, and since parameter names become
        ''' XML element names, that spelling must stay as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura", ReplyAction:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String) As String
        
        ''' <summary>
        ''' sMsg is ByRef here too, but only its outgoing value matters; the reply's sMsg is
        ''' collected by the matching End call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura", ReplyAction:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaResponse")>  _
        Function BeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String result and fills sMsg; the ByRef parameter comes first and the
        ''' IAsyncResult last, as in every End method with outputs.
        ''' </summary>
        Function EndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura(ByRef sMsg As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same leading parameters as the operation above but without VS, and it returns a DataSet
        ''' instead of a String. Code switching between the two must drop or add that Short at the
        ''' right position, since Skladiste and VrstaPoziva are the Shorts that remain.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_PrintanjePriznanica", ReplyAction:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_PrintanjePriznanicaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EvviriaUpravitelj_PrintanjePriznanica(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_PrintanjePriznanica", ReplyAction:="http://tempuri.org/ICloudRMServisi3/EvviriaUpravitelj_PrintanjePriznanicaResponse")>  _
        Function BeginEvviriaUpravitelj_PrintanjePriznanica(ByVal FirmaID As String, ByVal NizPartnera As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal KontoDuguje As String, ByVal KontoPotrazuje As String, ByVal Skladiste As Short, ByVal VrstaPoziva As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvviriaUpravitelj_PrintanjePriznanica(ByRef sMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends a Request9Params object and gets a ByteResponse; Report_RealizacijeRazno and
        ''' Report_ArtiProizRazno use exactly these types as well, so one kind of request object
        ''' serves three report Actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Report_ProdajaPoKupcima", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_ProdajaPoKupcimaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_ProdajaPoKupcima(ByVal request As Request9Params) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Report_ProdajaPoKupcima", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_ProdajaPoKupcimaResponse")>  _
        Function BeginReport_ProdajaPoKupcima(ByVal request As Request9Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_ProdajaPoKupcima(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' PartnerInfoReq and PartnerInfoResponse appear in no other operation of this interface,
        ''' so their shapes can change with only this call and its server side in mind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PartnerKratkiInfo", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PartnerKratkiInfoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PartnerKratkiInfo(ByVal request As PartnerInfoReq) As PartnerInfoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PartnerKratkiInfo", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PartnerKratkiInfoResponse")>  _
        Function BeginPartnerKratkiInfo(ByVal request As PartnerInfoReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPartnerKratkiInfo(ByVal result As System.IAsyncResult) As PartnerInfoResponse
        
        ''' <summary>
        ''' Identical types to Report_ProdajaPoKupcima; within this contract, the Action is the only
        ''' thing that separates the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Report_RealizacijeRazno", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_RealizacijeRaznoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_RealizacijeRazno(ByVal request As Request9Params) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Report_RealizacijeRazno", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_RealizacijeRaznoResponse")>  _
        Function BeginReport_RealizacijeRazno(ByVal request As Request9Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_RealizacijeRazno(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' Third Request9Params operation; a change to Request9Params made for one report also
        ''' changes what the other two send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Report_ArtiProizRazno", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_ArtiProizRaznoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_ArtiProizRazno(ByVal request As Request9Params) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Report_ArtiProizRazno", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_ArtiProizRaznoResponse")>  _
        Function BeginReport_ArtiProizRazno(ByVal request As Request9Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_ArtiProizRazno(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' Uses Request8Params, a different class from Request9Params, so a request built for the
        ''' three reports above cannot be passed here without conversion; the reply is again a
        ''' ByteResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Report_StareZalihe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_StareZaliheResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_StareZalihe(ByVal request As Request8Params) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Report_StareZalihe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Report_StareZaliheResponse")>  _
        Function BeginReport_StareZalihe(ByVal request As Request8Params, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndReport_StareZalihe(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' First of five operations that take a PomDokRequest: PomDok_PopulateGridZag,
        ''' PomDok_PopulateGridSta, PomDok_LoadZag, PomDok_LoadSta and PomDok_PopulateGridServis.
        ''' The three PopulateGrid calls reply with ByteResponse and the two Load calls with
        ''' ResponseDT, so the same request type yields different reply types depending on the
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridZag", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_PopulateGridZag(ByVal request As PomDokRequest) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridZag", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridZagResponse")>  _
        Function BeginPomDok_PopulateGridZag(ByVal request As PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ByteResponse as an ordinary deserialized object; the contract does no
        ''' further decoding, so unpacking its contents is left to the caller.
        ''' </summary>
        Function EndPomDok_PopulateGridZag(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' Same types as PomDok_PopulateGridZag in both directions, so the two can share client
        ''' code that builds the PomDokRequest and reads the ByteResponse, with only the called
        ''' method differing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_PopulateGridSta(ByVal request As PomDokRequest) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridStaResponse")>  _
        Function BeginPomDok_PopulateGridSta(ByVal request As PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_PopulateGridSta(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' Sends a SnimiZagStaRequest and receives a SnimiResponse; PomDok_SnimiStavku and
        ''' PomDok_OsvjezavanjeArtikala use the same two types, so the request class has to carry
        ''' whatever any of the three needs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavlje", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavljeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_SnimiZaglavlje(ByVal request As SnimiZagStaRequest) As SnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavlje", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavljeResponse")>  _
        Function BeginPomDok_SnimiZaglavlje(ByVal request As SnimiZagStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_SnimiZaglavlje(ByVal result As System.IAsyncResult) As SnimiResponse
        
        ''' <summary>
        ''' Scalar counterpart of the object-based PomDok_SnimiZaglavlje: three Strings in, an
        ''' Integer out. The three Strings are adjacent, so the compiler does not check their order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavljeEMI", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavljeEMIResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_SnimiZaglavljeEMI(ByVal FirmaID As String, ByVal Naslov As String, ByVal Partner As String) As Integer
        
        ''' <summary>
        ''' With no ByRef parameters, the asynchronous form differs from the synchronous one only by
        ''' the two trailing arguments of the pattern.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavljeEMI", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiZaglavljeEMIResponse")>  _
        Function BeginPomDok_SnimiZaglavljeEMI(ByVal FirmaID As String, ByVal Naslov As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_SnimiZaglavljeEMI(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Object-based save of a single item using the shared SnimiZagStaRequest; the
        ''' SnimiResponse reply is the same type that PomDok_SnimiZaglavlje returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavku", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavkuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_SnimiStavku(ByVal request As SnimiZagStaRequest) As SnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavku", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavkuResponse")>  _
        Function BeginPomDok_SnimiStavku(ByVal request As SnimiZagStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_SnimiStavku(ByVal result As System.IAsyncResult) As SnimiResponse
        
        ''' <summary>
        ''' Kolicina is a Decimal, which XmlSerializer writes as xs:decimal, so a value such as 1.1
        ''' is sent exactly rather than as a binary floating-point approximation. BarKod, Code128
        ''' and Sifra are three adjacent Strings and ZagID and staID two adjacent Integers, so
        ''' keeping their order is the caller's job.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavkuEMI", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavkuEMIResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_SnimiStavkuEMI(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal staID As Integer, ByVal BarKod As String, ByVal Kolicina As Decimal, ByVal Code128 As String, ByVal Sifra As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavkuEMI", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_SnimiStavkuEMIResponse")>  _
        Function BeginPomDok_SnimiStavkuEMI(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal staID As Integer, ByVal BarKod As String, ByVal Kolicina As Decimal, ByVal Code128 As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_SnimiStavkuEMI(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Returns a ResponseDT rather than the ByteResponse that the PopulateGrid operations
        ''' return for the same PomDokRequest type; PomDok_LoadSta and POS_RacunIzPredracuna also
        ''' reply with ResponseDT.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadZag", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_LoadZag(ByVal request As PomDokRequest) As ResponseDT
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadZag", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadZagResponse")>  _
        Function BeginPomDok_LoadZag(ByVal request As PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_LoadZag(ByVal result As System.IAsyncResult) As ResponseDT
        
        ''' <summary>
        ''' Identical in types to PomDok_LoadZag; only the Action separates them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadSta", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_LoadSta(ByVal request As PomDokRequest) As ResponseDT
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadSta", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_LoadStaResponse")>  _
        Function BeginPomDok_LoadSta(ByVal request As PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_LoadSta(ByVal result As System.IAsyncResult) As ResponseDT
        
        ''' <summary>
        ''' Godina is a Short and the reply is a String rather than a number, so whatever the server
        ''' produces comes back as text and any parsing is left to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_DajNoviBroj", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_DajNoviBrojResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_DajNoviBroj(ByVal FirmaID As String, ByVal Godina As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_DajNoviBroj", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_DajNoviBrojResponse")>  _
        Function BeginPomDok_DajNoviBroj(ByVal FirmaID As String, ByVal Godina As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_DajNoviBroj(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Third SnimiZagStaRequest/SnimiResponse operation; it shares the types of the save
        ''' operations but has its own Action and so is a separate server entry point.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_OsvjezavanjeArtikala", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_OsvjezavanjeArtikalaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_OsvjezavanjeArtikala(ByVal request As SnimiZagStaRequest) As SnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_OsvjezavanjeArtikala", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_OsvjezavanjeArtikalaResponse")>  _
        Function BeginPomDok_OsvjezavanjeArtikala(ByVal request As SnimiZagStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_OsvjezavanjeArtikala(ByVal result As System.IAsyncResult) As SnimiResponse
        
        ''' <summary>
        ''' A Date pair, the Boolean isSamoOtvoreni and a ByRef sMessage; the DataSet is the return
        ''' value and sMessage is written back when the reply arrives, so the caller has two results
        ''' to read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Ugovori_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Ugovori_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Ugovori_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isSamoOtvoreni As Boolean, ByRef sMessage As String) As DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Ugovori_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Ugovori_ReportResponse")>  _
        Function BeginUgovori_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isSamoOtvoreni As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovori_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As DataSet
        
        ''' <summary>
        ''' The widest reporting call here: three list Strings, two Dates, a Boolean, three Shorts
        ''' and a ByRef sMessage. The three Strings and the three Shorts each form an adjacent run
        ''' of one type, so any swap within a run compiles and serializes without complaint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Ugovori_ZENDELOR_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Ugovori_ZENDELOR_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Ugovori_ZENDELOR_Report(ByVal FirmaID As String, ByVal NizUgovora As String, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal samoOtvoreni As Boolean, ByVal VI As Short, ByVal KupDob As Short, ByVal VrstaCijene As Short, ByRef sMessage As String) As DataSet
        
        ''' <summary>
        ''' All ten business arguments plus sMessage must be given in the same order as in the
        ''' synchronous form, because both forms build the same request message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Ugovori_ZENDELOR_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Ugovori_ZENDELOR_ReportResponse")>  _
        Function BeginUgovori_ZENDELOR_Report(ByVal FirmaID As String, ByVal NizUgovora As String, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal samoOtvoreni As Boolean, ByVal VI As Short, ByVal KupDob As Short, ByVal VrstaCijene As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovori_ZENDELOR_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As DataSet
        
        ''' <summary>
        ''' Fifth PomDokRequest user, replying with ByteResponse like the other PopulateGrid
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridServis", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridServisResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_PopulateGridServis(ByVal request As PomDokRequest) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridServis", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_PopulateGridServisResponse")>  _
        Function BeginPomDok_PopulateGridServis(ByVal request As PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_PopulateGridServis(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' Takes thirteen parameters including a ByRef sMessage and returns a String. IsNovi,
        ''' isBrisiStavke and isPoBarKodovima are three consecutive Booleans, and Sklad is a Short
        ''' while Sklad2 is an Integer, so positional calls need care; named arguments in the call
        ''' make the mapping visible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_Servis", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_ServisResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_Servis(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Sklad As Short, ByVal VS As Short, ByVal NizPom As String, ByVal IsNovi As Boolean, ByVal isBrisiStavke As Boolean, ByVal isPoBarKodovima As Boolean, ByVal ZagID2 As Integer, ByVal Sklad2 As Integer, ByVal isPotvrdjeno As Boolean, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_Servis", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_ServisResponse")>  _
        Function BeginPomDok_Servis(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Sklad As Short, ByVal VS As Short, ByVal NizPom As String, ByVal IsNovi As Boolean, ByVal isBrisiStavke As Boolean, ByVal isPoBarKodovima As Boolean, ByVal ZagID2 As Integer, ByVal Sklad2 As Integer, ByVal isPotvrdjeno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Only sMessage and the String return value come back; the other twelve arguments are
        ''' inputs only and are not refreshed from the reply.
        ''' </summary>
        Function EndPomDok_Servis(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' FirmaID plus an Integer ID, with a String reply. PomDok_DeleteSta has the same
        ''' signature, so the ID value alone does not say which kind of record is meant; the method
        ''' chosen, and so its Action, does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteZag", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_DeleteZag(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteZag", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteZagResponse")>  _
        Function BeginPomDok_DeleteZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_DeleteZag(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The contract types cannot catch an ID meant for PomDok_DeleteZag being passed here,
        ''' since both take a plain Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteSta", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_DeleteSta(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteSta", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_DeleteStaResponse")>  _
        Function BeginPomDok_DeleteSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_DeleteSta(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same FirmaID and Jezik String pair as Limiti_PopulateGrid, also returning a DataSet; the
        ''' two adjacent Strings can be swapped without a compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_CBOGodina", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_CBOGodinaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_CBOGodina(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_CBOGodina", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_CBOGodinaResponse")>  _
        Function BeginPomDok_CBOGodina(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_CBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' First of six PrometSmjene reports that all return a DataSet and take Skladiste as an
        ''' Integer. The PoSmjeni variants take OdSmjene and DoSmjene as Integers where the PoDatumu
        ''' variants take OdDatuma and DoDatuma as Dates, and each trailing Byte flag holds 0 to
        ''' 255.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReport", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrometSmjene_PoSmjeniReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte) As System.Data.DataSet
        
        ''' <summary>
        ''' The three Byte flags are positional, so the Begin call must list them in the same order
        ''' as the synchronous one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReport", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReportResponse")>  _
        Function BeginPrometSmjene_PoSmjeniReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPrometSmjene_PoSmjeniReport(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same as PrometSmjene_PoSmjeniReport except that the two Integers are replaced by two
        ''' Dates; all three Byte flags stay in the same positions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReport", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrometSmjene_PoDatumuReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReport", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReportResponse")>  _
        Function BeginPrometSmjene_PoDatumuReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPrometSmjene_PoDatumuReport(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Drops VS compared with PrometSmjene_PoSmjeniReport and ends with isGorivo instead of
        ''' PoArtiklima; isGorivo is a Byte, not a Boolean, so the caller passes a number.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReportPumpe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReportPumpeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrometSmjene_PoSmjeniReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReportPumpe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniReportPumpeResponse")>  _
        Function BeginPrometSmjene_PoSmjeniReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPrometSmjene_PoSmjeniReportPumpe(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Date-based twin of PrometSmjene_PoSmjeniReportPumpe, likewise without VS and with the
        ''' trailing isGorivo Byte.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReportPumpe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReportPumpeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrometSmjene_PoDatumuReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReportPumpe", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuReportPumpeResponse")>  _
        Function BeginPrometSmjene_PoDatumuReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPrometSmjene_PoDatumuReportPumpe(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Keeps VS but has only DnevnaObrada and SamoSaKase as Byte flags; unlike the Pumpe
        ''' reports above, it has neither PoArtiklima nor isGorivo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniPumpeRekap", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniPumpeRekapResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrometSmjene_PoSmjeniPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniPumpeRekap", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoSmjeniPumpeRekapResponse")>  _
        Function BeginPrometSmjene_PoSmjeniPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPrometSmjene_PoSmjeniPumpeRekap(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Date-based twin of PrometSmjene_PoSmjeniPumpeRekap with the same two flags.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuPumpeRekap", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuPumpeRekapResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrometSmjene_PoDatumuPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuPumpeRekap", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PrometSmjene_PoDatumuPumpeRekapResponse")>  _
        Function BeginPrometSmjene_PoDatumuPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Like the other End methods of the PrometSmjene group, it returns the DataSet directly
        ''' with no ByRef message, so failures surface only as exceptions.
        ''' </summary>
        Function EndPrometSmjene_PoDatumuPumpeRekap(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a POSKasaRequest and returns a ResponseDT; POS_RacuniIzPredracuna2 takes the same
        ''' request type but replies with a ByteResponse, so both calls build their request
        ''' identically and read different replies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/POS_RacunIzPredracuna", ReplyAction:="http://tempuri.org/ICloudRMServisi3/POS_RacunIzPredracunaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_RacunIzPredracuna(ByVal request As POSKasaRequest) As ResponseDT
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/POS_RacunIzPredracuna", ReplyAction:="http://tempuri.org/ICloudRMServisi3/POS_RacunIzPredracunaResponse")>  _
        Function BeginPOS_RacunIzPredracuna(ByVal request As POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPOS_RacunIzPredracuna(ByVal result As System.IAsyncResult) As ResponseDT
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/POS_RacuniIzPredracuna2", ReplyAction:="http://tempuri.org/ICloudRMServisi3/POS_RacuniIzPredracuna2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_RacuniIzPredracuna2(ByVal request As POSKasaRequest) As ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/POS_RacuniIzPredracuna2", ReplyAction:="http://tempuri.org/ICloudRMServisi3/POS_RacuniIzPredracuna2Response")>  _
        Function BeginPOS_RacuniIzPredracuna2(ByVal request As POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPOS_RacuniIzPredracuna2(ByVal result As System.IAsyncResult) As ByteResponse
        
        ''' <summary>
        ''' Osnovica and PorezPos are Decimals sent as xs:decimal; Jezik and Sifra are adjacent
        ''' Strings. sMessage is ByRef and comes back together with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/KalkMP_Grid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KalkMP_GridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KalkMP_Grid(ByVal FirmaID As String, ByVal StaID As Integer, ByVal Osnovica As Decimal, ByVal PorezPos As Decimal, ByVal Jezik As String, ByVal Sifra As String, ByVal VrstaOsnovice As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/KalkMP_Grid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KalkMP_GridResponse")>  _
        Function BeginKalkMP_Grid(ByVal FirmaID As String, ByVal StaID As Integer, ByVal Osnovica As Decimal, ByVal PorezPos As Decimal, ByVal Jezik As String, ByVal Sifra As String, ByVal VrstaOsnovice As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKalkMP_Grid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Works from ZagID and a NizArtikala String instead of the single StaID of KalkMP_Grid;
        ''' VrstaOsnovice keeps the Short type it has there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/KalkMP_Grid_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KalkMP_Grid_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KalkMP_Grid_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal VrstaOsnovice As Short, ByVal NizArtikala As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/KalkMP_Grid_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KalkMP_Grid_SviResponse")>  _
        Function BeginKalkMP_Grid_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal VrstaOsnovice As Short, ByVal NizArtikala As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKalkMP_Grid_Svi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A Sub, yet still request-reply: ReplyAction is set and IsOneWay keeps its default of
        ''' False. WCF does not allow one-way operations to have ByRef parameters, so the reply is
        ''' needed to carry sMessage back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/KalkMP_Snimi_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KalkMP_Snimi_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub KalkMP_Snimi_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As DataSet, ByRef sMessage As String)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/KalkMP_Snimi_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KalkMP_Snimi_SviResponse")>  _
        Function BeginKalkMP_Snimi_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns nothing but must still be called: it delivers sMessage and throws any fault the
        ''' server reported, which would otherwise go unobserved.
        ''' </summary>
        Sub EndKalkMP_Snimi_Svi(ByRef sMessage As String, ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Returns a Decimal computed by the server; MaksimalniDug goes out as a Decimal too, and
        ''' NaDan and vrijediOd are adjacent Dates, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/MaksimalniDugPartnera_Preostalo", ReplyAction:="http://tempuri.org/ICloudRMServisi3/MaksimalniDugPartnera_PreostaloResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MaksimalniDugPartnera_Preostalo(ByVal FirmaID As String, ByVal ZaPartnera As String, ByVal MaksimalniDug As Decimal, ByVal TipDug As Short, ByVal NaDan As Date, ByVal vrijediOd As Date) As Decimal
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/MaksimalniDugPartnera_Preostalo", ReplyAction:="http://tempuri.org/ICloudRMServisi3/MaksimalniDugPartnera_PreostaloResponse")>  _
        Function BeginMaksimalniDugPartnera_Preostalo(ByVal FirmaID As String, ByVal ZaPartnera As String, ByVal MaksimalniDug As Decimal, ByVal TipDug As Short, ByVal NaDan As Date, ByVal vrijediOd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndMaksimalniDugPartnera_Preostalo(ByVal result As System.IAsyncResult) As Decimal
        
        ''' <summary>
        ''' ZagID and SkladID are both Integers but not adjacent; the two Dates between them can be
        ''' exchanged without any error from the compiler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavodu", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavoduResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_KreiranjeFaktureZavodu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavodu", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavoduResponse")>  _
        Function BeginFakture_KreiranjeFaktureZavodu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakture_KreiranjeFaktureZavodu(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Wraps its data in Fakture_KreiranjeFaktureZavoduSaFajlomRequest and the matching
        ''' Response type, unlike the scalar Fakture_KreiranjeFaktureZavodu; the two have separate
        ''' Actions and separate types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavoduSaFajlom", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavoduSaFajlomResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_KreiranjeFaktureZavoduSaFajlom(ByVal request As Fakture_KreiranjeFaktureZavoduSaFajlomRequest) As Fakture_KreiranjeFaktureZavoduSaFajlomResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavoduSaFajlom", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Fakture_KreiranjeFaktureZavoduSaFajlomResponse")>  _
        Function BeginFakture_KreiranjeFaktureZavoduSaFajlom(ByVal request As Fakture_KreiranjeFaktureZavoduSaFajlomRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakture_KreiranjeFaktureZavoduSaFajlom(ByVal result As System.IAsyncResult) As Fakture_KreiranjeFaktureZavoduSaFajlomResponse
        
        ''' <summary>
        ''' Sends FirmaID and an Integer ZagID and returns a String; the contract fixes no format
        ''' for that String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_PostojeLiPodNalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_PostojeLiPodNaloziResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_PostojeLiPodNalozi(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_PostojeLiPodNalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_PostojeLiPodNaloziResponse")>  _
        Function BeginRadniNalozi_PostojeLiPodNalozi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_PostojeLiPodNalozi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZaPartnera and PrateciDok are adjacent Strings, and vezni is another String further on;
        ''' DatumZavrsetkaOsnovnog is the only Date. Skladiste is an Integer here, not a Short as in
        ''' several operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_KreiranjePodNaloga", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_KreiranjePodNalogaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_KreiranjePodNaloga(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal zagID As Integer, ByVal ZaPartnera As String, ByVal PrateciDok As String, ByVal PoUgovoru As Integer, ByVal vezni As String, ByVal DatumZavrsetkaOsnovnog As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_KreiranjePodNaloga", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RadniNalozi_KreiranjePodNalogaResponse")>  _
        Function BeginRadniNalozi_KreiranjePodNaloga(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal zagID As Integer, ByVal ZaPartnera As String, ByVal PrateciDok As String, ByVal PoUgovoru As Integer, ByVal vezni As String, ByVal DatumZavrsetkaOsnovnog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_KreiranjePodNaloga(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same parameter types and DataSet reply as PomDok_CBOGodina.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Limiti_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Limiti_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Limiti_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Limiti_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Limiti_PopulateGridResponse")>  _
        Function BeginLimiti_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLimiti_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a Decimal; ZaProdavnicu is a Short, so values beyond 32767 cannot be passed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/RaspolozivostArtiklaZaPOS", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RaspolozivostArtiklaZaPOSResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RaspolozivostArtiklaZaPOS(ByVal FirmaID As String, ByVal Artikal As String, ByVal ZaProdavnicu As Short) As Decimal
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/RaspolozivostArtiklaZaPOS", ReplyAction:="http://tempuri.org/ICloudRMServisi3/RaspolozivostArtiklaZaPOSResponse")>  _
        Function BeginRaspolozivostArtiklaZaPOS(ByVal FirmaID As String, ByVal Artikal As String, ByVal ZaProdavnicu As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRaspolozivostArtiklaZaPOS(ByVal result As System.IAsyncResult) As Decimal
        
        ''' <summary>
        ''' The data arrives as a DataSet, not as text, so any CSV parsing happens before this call
        ''' and the server receives rows already in tabular form together with their schema.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Inventure_ImportCSV", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Inventure_ImportCSVResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventure_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Inventure_ImportCSV", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Inventure_ImportCSVResponse")>  _
        Function BeginInventure_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndInventure_ImportCSV(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Like Inventure_ImportCSV but with an extra Short iNacin placed before the DataSet; the
        ''' reply is again a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/PomDok_ImportCSV", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_ImportCSVResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iNacin As Short, ByVal DSStavke As DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/PomDok_ImportCSV", ReplyAction:="http://tempuri.org/ICloudRMServisi3/PomDok_ImportCSVResponse")>  _
        Function BeginPomDok_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iNacin As Short, ByVal DSStavke As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPomDok_ImportCSV(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Identical signature to Oboji_BezPrometa; the Action is the only difference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Oboji_BezStanja", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Oboji_BezStanjaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Oboji_BezStanja(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Oboji_BezStanja", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Oboji_BezStanjaResponse")>  _
        Function BeginOboji_BezStanja(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndOboji_BezStanja(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Cjenovnik_DeAktiviraj_BezPrometa and Cjenovnik_DeAktiviraj_BezStanja share this FirmaID
        ''' plus Integer SkladID signature and String reply, and only their Actions keep them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezPrometa", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezPrometaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Cjenovnik_DeAktiviraj_BezPrometa(ByVal FirmaID As String, ByVal SkladID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezPrometa", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezPrometaResponse")>  _
        Function BeginCjenovnik_DeAktiviraj_BezPrometa(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCjenovnik_DeAktiviraj_BezPrometa(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Uses the name SkladID where the Oboji operations use Skladiste for an Integer of the
        ''' same type; because names are part of the XML, these spellings cannot be unified on the
        ''' client side alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezStanja", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezStanjaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Cjenovnik_DeAktiviraj_BezStanja(ByVal FirmaID As String, ByVal SkladID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezStanja", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Cjenovnik_DeAktiviraj_BezStanjaResponse")>  _
        Function BeginCjenovnik_DeAktiviraj_BezStanja(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCjenovnik_DeAktiviraj_BezStanja(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Sends a whole DataSet together with FirmaID and gets a String back; the DataSet is
        ''' serialized into the request body, so its size sets the size of the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Barkodovi_ImportDT", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Barkodovi_ImportDTResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Barkodovi_ImportDT(ByVal FirmaID As String, ByVal DS As DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Barkodovi_ImportDT", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Barkodovi_ImportDTResponse")>  _
        Function BeginBarkodovi_ImportDT(ByVal FirmaID As String, ByVal DS As DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBarkodovi_ImportDT(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Uses its own request and response types; SQLExport_Procedura_Byte next to it has a
        ''' separate pair, so the two are not interchangeable despite their similar names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/SQLExportPivot_Procedura_Byte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/SQLExportPivot_Procedura_ByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SQLExportPivot_Procedura_Byte(ByVal request As SQLExportPivot_Procedura_ByteRequest) As SQLExportPivot_Procedura_ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/SQLExportPivot_Procedura_Byte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/SQLExportPivot_Procedura_ByteResponse")>  _
        Function BeginSQLExportPivot_Procedura_Byte(ByVal request As SQLExportPivot_Procedura_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExportPivot_Procedura_Byte(ByVal result As System.IAsyncResult) As SQLExportPivot_Procedura_ByteResponse
        
        ''' <summary>
        ''' Moving a caller from the pivot form to this one means building a different request type
        ''' and reading a different response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/SQLExport_Procedura_Byte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/SQLExport_Procedura_ByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SQLExport_Procedura_Byte(ByVal request As SQLExport_Procedura_ByteRequest) As SQLExport_Procedura_ByteResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/SQLExport_Procedura_Byte", ReplyAction:="http://tempuri.org/ICloudRMServisi3/SQLExport_Procedura_ByteResponse")>  _
        Function BeginSQLExport_Procedura_Byte(ByVal request As SQLExport_Procedura_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExport_Procedura_Byte(ByVal result As System.IAsyncResult) As SQLExport_Procedura_ByteResponse
        
        ''' <summary>
        ''' FirmaID, ZagID, a Short VD and Jezik in, String out; KreirajPomDokNorm has the same
        ''' parameters without VD.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/KreirajPomDok", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KreirajPomDokResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KreirajPomDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Jezik As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/KreirajPomDok", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KreirajPomDokResponse")>  _
        Function BeginKreirajPomDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Short, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKreirajPomDok(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagID remains the second argument, so a call written for KreirajPomDok differs from this
        ''' one only by dropping the Short VD.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/KreirajPomDokNorm", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KreirajPomDokNormResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KreirajPomDokNorm(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/KreirajPomDokNorm", ReplyAction:="http://tempuri.org/ICloudRMServisi3/KreirajPomDokNormResponse")>  _
        Function BeginKreirajPomDokNorm(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKreirajPomDokNorm(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' malaSifra, velikaSifra and barKod follow FirmaID as three adjacent Strings, so the
        ''' compiler cannot catch them being passed in the wrong order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_SnimiNoviArtikal", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_SnimiNoviArtikalResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_SnimiNoviArtikal(ByVal FirmaID As String, ByVal malaSifra As String, ByVal velikaSifra As String, ByVal barKod As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_SnimiNoviArtikal", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_SnimiNoviArtikalResponse")>  _
        Function BeginFEFO3_SnimiNoviArtikal(ByVal FirmaID As String, ByVal malaSifra As String, ByVal velikaSifra As String, ByVal barKod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_SnimiNoviArtikal(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a DataSet and passes sMessage back ByRef; in the asynchronous form the updated
        ''' sMessage is read from EndFEFO3_StanjeArtikla, not from the Begin call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_StanjeArtikla", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_StanjeArtiklaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_StanjeArtikla(ByVal FirmaID As String, ByVal malaSifra As String, ByVal SkladID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_StanjeArtikla", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_StanjeArtiklaResponse")>  _
        Function BeginFEFO3_StanjeArtikla(ByVal FirmaID As String, ByVal malaSifra As String, ByVal SkladID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_StanjeArtikla(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID plus ZagID in, a String out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_Fakture", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_FaktureResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_Fakture(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_Fakture", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_FaktureResponse")>  _
        Function BeginFEFO3_Fakture(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_Fakture(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' FirmaID and Jezik plus a ByRef sMessage, with a DataSet reply; the _MaleSifre variant
        ''' adds an Integer Godina before sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_KnjigaRokova_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGridResponse")>  _
        Function BeginFEFO3_KnjigaRokova_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_KnjigaRokova_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Godina is an Integer here but a Short in PomDok_DajNoviBroj, so a Short variable widens
        ''' into both while an Integer value must be narrowed for the latter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGrid_MaleSifre", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGrid_MaleSifreResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGrid_MaleSifre", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_KnjigaRokova_PopulateGrid_MaleSifreResponse")>  _
        Function BeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID is the only argument, so the request identifies nothing narrower than that
        ''' value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_Sync_Rokova", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_Sync_RokovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_Sync_Rokova(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_Sync_Rokova", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_Sync_RokovaResponse")>  _
        Function BeginFEFO3_Sync_Rokova(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_Sync_Rokova(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Sifra and StaID are sent together with FirmaID; the String reply carries whatever the
        ''' server reports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_UpdateStavka", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_UpdateStavkaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_UpdateStavka(ByVal FirmaID As String, ByVal Sifra As String, ByVal StaID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_UpdateStavka", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_UpdateStavkaResponse")>  _
        Function BeginFEFO3_UpdateStavka(ByVal FirmaID As String, ByVal Sifra As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_UpdateStavka(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagID and OtacID are adjacent Integers, so swapping them compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_Prijenosnice", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_PrijenosniceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFO3_Prijenosnice(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/FEFO3_Prijenosnice", ReplyAction:="http://tempuri.org/ICloudRMServisi3/FEFO3_PrijenosniceResponse")>  _
        Function BeginFEFO3_Prijenosnice(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFEFO3_Prijenosnice(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The only operation here whose first parameter is spelled FirmaId and whose result is a
        ''' Boolean; because the spelling is the XML element name, it must match the server exactly.
        ''' DSSors is sent as a DataSet and NoviStatus as an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi3/Predracuni_PromjenaStatusa", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Predracuni_PromjenaStatusaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Predracuni_PromjenaStatusa(ByVal FirmaId As String, ByVal DSSors As DataSet, ByVal NoviStatus As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi3/Predracuni_PromjenaStatusa", ReplyAction:="http://tempuri.org/ICloudRMServisi3/Predracuni_PromjenaStatusaResponse")>  _
        Function BeginPredracuni_PromjenaStatusa(ByVal FirmaId As String, ByVal DSSors As DataSet, ByVal NoviStatus As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Boolean reply; a fault or transport failure is thrown here instead of
        ''' producing False.
        ''' </summary>
        Function EndPredracuni_PromjenaStatusa(ByVal result As System.IAsyncResult) As Boolean
        
    End Interface
    
End Namespace
