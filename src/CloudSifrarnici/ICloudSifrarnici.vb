' Declares the client side of a remote service contract, where each member sends its arguments in
' a SOAP request and gets its result, ByRef values or a fault back in the reply. Each operation
' has three methods: a blocking method, a Begin method that starts the call, and an End method
' that must later receive Begin's IAsyncResult to collect the outcome. Most Snimi_ calls send a
' Firma string with an isNew flag and a DataSet, or a single SifReq3 object. The Brisi_ calls send
' a Firma string and one key value. Under Option Strict Off, passing 40000 to a Short parameter
' compiles and then throws OverflowException.
Option Strict Off
Option Explicit On

Namespace CloudSifrarnici
''' <summary>
''' This interface is the client's copy of the service contract, and WCF builds the channel from it.
''' Operation names, parameter names, parameter types and order, and the Action strings must all
''' match what the service exposes. A mismatch fails at run time, not at compile time.
''' ConfigurationName is the key that the endpoint element in the application config names in its
''' contract attribute. Changing it without changing the config leaves the client with no matching
''' endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudSifrarnici.ICloudSifrarnici")>  _
Public Interface ICloudSifrarnici
    
    ''' <summary>
    ''' Each operation appears as a synchronous method plus a Begin/End pair. Action and ReplyAction
    ''' are the SOAP action values the service dispatches on, under the default tempuri.org
    ''' namespace. Any change to that text, even in case, sends the call to no operation on the
    ''' service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/HelloMi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/HelloMiResponse")>  _
    Function HelloMi() As String
    
    ''' <summary>
    ''' Begin is marked AsyncPattern and shares the synchronous method's Action, so both map to one
    ''' service operation. WCF finds the End method by name, so a Begin and its End must be renamed
    ''' together. The last two parameters are always the callback and the asyncState.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/HelloMi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/HelloMiResponse")>  _
    Function BeginHelloMi(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End carries no attribute. It takes the IAsyncResult from the matching Begin and returns the
    ''' same type as the synchronous call. Faults and communication errors from the call are raised
    ''' here, not in Begin.
    ''' </summary>
    Function EndHelloMi(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Firma, isNew and DSS become element names in the request body, and the service reads its
    ''' inputs by those names. Renaming a parameter here still compiles, but the names no longer
    ''' line up with what the service expects. The DataSet is serialized with its schema and rows on
    ''' every call, and the service works on what it deserializes, so nothing done to those rows
    ''' flows back into DSS.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_VrstaNaloga", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_VrstaNalogaResponse")>  _
    Function Snimi_VrstaNaloga(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
    
    ''' <summary>
    ''' Begin takes the same inputs in the same order, followed by callback and asyncState.
    ''' asyncState comes back unchanged as the IAsyncResult's AsyncState, which lets one shared
    ''' callback tell apart several calls in flight. callback may be Nothing when the caller instead
    ''' waits on the IAsyncResult or calls End directly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_VrstaNaloga", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_VrstaNalogaResponse")>  _
    Function BeginSnimi_VrstaNaloga(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Call this once for each BeginSnimi_VrstaNaloga, passing the IAsyncResult that Begin
    ''' returned. If the reply has not arrived yet, End blocks until it does, so calling it straight
    ''' after Begin behaves like the blocking method.
    ''' </summary>
    Function EndSnimi_VrstaNaloga(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Apart from a fault, the returned String is all the caller learns about the outcome. This
    ''' operation has no ByRef message, unlike Snimi_Tarife or Import_KursnaLista.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_VrstaNaloga", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_VrstaNalogaResponse")>  _
    Function Brisi_VrstaNaloga(ByVal Firma As String, ByVal VN As String) As String
    
    ''' <summary>
    ''' Begin returns as soon as the call is started. The IAsyncResult it gives back is the handle
    ''' EndBrisi_VrstaNaloga needs, so it must be kept, or taken from the callback's argument, until
    ''' End is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_VrstaNaloga", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_VrstaNalogaResponse")>  _
    Function BeginBrisi_VrstaNaloga(ByVal Firma As String, ByVal VN As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_VrstaNaloga(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Same signature as Snimi_VrstaNaloga. Only the Action text routes it to a different service
    ''' operation, so the Action and ReplyAction must match this method's own name. A line copied
    ''' from a neighbour that keeps the old Action text does not reach the new service operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_ObrJed", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_ObrJedResponse")>  _
    Function Snimi_ObrJed(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_ObrJed", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_ObrJedResponse")>  _
    Function BeginSnimi_ObrJed(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_ObrJed(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The key parameter here is named ObrJed, not ID or Sifra. Each Brisi_ operation has its own
    ''' key name and type, and these must be kept exactly as declared rather than made uniform.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_ObrJed", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_ObrJedResponse")>  _
    Function Brisi_ObrJed(ByVal Firma As String, ByVal ObrJed As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_ObrJed", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_ObrJedResponse")>  _
    Function BeginBrisi_ObrJed(ByVal Firma As String, ByVal ObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_ObrJed(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Uses FirmaID where neighbouring calls use Firma, and DSPart for its DataSet. The names are
    ''' part of the message, so they cannot be harmonised on the client alone. The third argument
    ''' carries rows in a DataSet, not a single key.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/ObrJed_DodijeliPartnere", ReplyAction:="http://tempuri.org/ICloudSifrarnici/ObrJed_DodijeliPartnereResponse")>  _
    Function ObrJed_DodijeliPartnere(ByVal FirmaID As String, ByVal ObrJed As String, ByVal DSPart As System.Data.DataSet) As String
    
    ''' <summary>
    ''' Begin keeps the FirmaID, ObrJed, DSPart order of the blocking method. The outcome String is
    ''' available only from EndObrJed_DodijeliPartnere.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/ObrJed_DodijeliPartnere", ReplyAction:="http://tempuri.org/ICloudSifrarnici/ObrJed_DodijeliPartnereResponse")>  _
    Function BeginObrJed_DodijeliPartnere(ByVal FirmaID As String, ByVal ObrJed As String, ByVal DSPart As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndObrJed_DodijeliPartnere(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Shares the Firma, isNew, DSS order of the other DataSet-based Snimi_ calls. isNew is sent as
    ''' a plain Boolean, and what True or False changes is decided by the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Konta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_KontaResponse")>  _
    Function Snimi_Konta(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Konta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_KontaResponse")>  _
    Function BeginSnimi_Konta(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Konta(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The Konto key is a String, so a number passed in is converted to its text form under Option
    ''' Strict Off. For example, 2010 is sent as "2010".
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Konta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_KontaResponse")>  _
    Function Brisi_Konta(ByVal Firma As String, ByVal Konto As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Konta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_KontaResponse")>  _
    Function BeginBrisi_Konta(ByVal Firma As String, ByVal Konto As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Konta(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Unlike Brisi_Konta, the key here is an Integer ID. A String argument such as "12" converts
    ''' at run time, while "12a" compiles and then throws InvalidCastException before anything is
    ''' sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_OPIS", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_OPISResponse")>  _
    Function Brisi_OPIS(ByVal Firma As String, ByVal ID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_OPIS", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_OPISResponse")>  _
    Function BeginBrisi_OPIS(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_OPIS(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Takes one SifReq3 object instead of separate arguments, so the whole request body is that
    ''' object serialized under the element name request. Adding data means changing SifReq3 in step
    ''' with the service, not adding a parameter here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_OPIS", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_OPISResponse")>  _
    Function Snimi_OPIS(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_OPIS", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_OPISResponse")>  _
    Function BeginSnimi_OPIS(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The SifResp3 is built by deserializing the reply, so each call gives the caller a new
    ''' response instance, not an update of an earlier one.
    ''' </summary>
    Function EndSnimi_OPIS(ByVal result As System.IAsyncResult) As SifResp3
    
    ''' <summary>
    ''' Names its DataSet DS, where most DataSet-based Snimi_ calls use DSS. The name must stay DS
    ''' because the service reads the element by that name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_PartneriResponse")>  _
    Function Snimi_Partneri(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet) As String
    
    ''' <summary>
    ''' Begin must keep the blocking method's Firma, isNew, DS names and order. If the two differ,
    ''' they no longer describe one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_PartneriResponse")>  _
    Function BeginSnimi_Partneri(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Partneri(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The same SifReq3 type feeds many operations. Which service operation handles it is decided
    ''' only by the Action of the method called, not by anything inside the request object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Grad", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_GradResponse")>  _
    Function Snimi_Grad(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Grad", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_GradResponse")>  _
    Function BeginSnimi_Grad(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Grad(ByVal result As System.IAsyncResult) As SifResp3
    
    ''' <summary>
    ''' Integer ID, like Brisi_OPIS. Passing a Long above 2147483647 compiles under Option Strict
    ''' Off but throws OverflowException at the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Grad", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_GradResponse")>  _
    Function Brisi_Grad(ByVal Firma As String, ByVal ID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Grad", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_GradResponse")>  _
    Function BeginBrisi_Grad(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Grad(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Snimi_Kanton, Snimi_Drzava and Snimi_Grad share one signature, so the compiler cannot catch
    ''' a call to the wrong one of them. Only the method chosen decides which service operation
    ''' runs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Kanton", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_KantonResponse")>  _
    Function Snimi_Kanton(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Kanton", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_KantonResponse")>  _
    Function BeginSnimi_Kanton(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Kanton(ByVal result As System.IAsyncResult) As SifResp3
    
    ''' <summary>
    ''' Brisi_Kanton has the same Firma plus Integer signature as several other Brisi_ calls.
    ''' Calling the wrong one compiles and reaches a different service operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Kanton", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_KantonResponse")>  _
    Function Brisi_Kanton(ByVal Firma As String, ByVal ID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Kanton", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_KantonResponse")>  _
    Function BeginBrisi_Kanton(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Kanton(ByVal result As System.IAsyncResult) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Drzava", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_DrzavaResponse")>  _
    Function Snimi_Drzava(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Drzava", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_DrzavaResponse")>  _
    Function BeginSnimi_Drzava(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Drzava(ByVal result As System.IAsyncResult) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Drzava", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_DrzavaResponse")>  _
    Function Brisi_Drzava(ByVal Firma As String, ByVal ID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Drzava", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_DrzavaResponse")>  _
    Function BeginBrisi_Drzava(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Drzava(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The Partner key is a String, so leading zeros are kept: "007" is sent as written, whereas an
    ''' Integer key would send 7.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_PartneriResponse")>  _
    Function Brisi_Partneri(ByVal Firma As String, ByVal Partner As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_PartneriResponse")>  _
    Function BeginBrisi_Partneri(ByVal Firma As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Partneri(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' sMessage is ByRef, so its current value goes out in the request. After the reply, the
    ''' caller's variable is overwritten with the value from the reply, so a caller that still needs
    ''' the text it passed in must keep its own copy first.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Tarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_TarifeResponse")>  _
    Function Snimi_Tarife(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As String
    
    ''' <summary>
    ''' Begin also declares sMessage ByRef, but the reply's value is not written back through this
    ''' parameter. It reaches the caller only through EndSnimi_Tarife's sMessage.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Tarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_TarifeResponse")>  _
    Function BeginSnimi_Tarife(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End lists the ByRef sMessage before the IAsyncResult. WCF expects returned values in that
    ''' position in the async pattern, so the order must be kept.
    ''' </summary>
    Function EndSnimi_Tarife(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' ID is a String here, unlike the Integer ID of Brisi_OPIS or Brisi_Grad. Keep each key type
    ''' as declared, since a string and an int are different on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Tarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_TarifeResponse")>  _
    Function Brisi_Tarife(ByVal Firma As String, ByVal ID As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Tarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_TarifeResponse")>  _
    Function BeginBrisi_Tarife(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Tarife(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Returns SifResp3Str, not SifResp3, even though it takes the same SifReq3 as its neighbours.
    ''' The reply is read into the type declared here, so this return type must stay in step with
    ''' the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_CarinskeTarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_CarinskeTarifeResponse")>  _
    Function Snimi_CarinskeTarife(ByVal request As SifReq3) As SifResp3Str
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_CarinskeTarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_CarinskeTarifeResponse")>  _
    Function BeginSnimi_CarinskeTarife(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' End must return the same SifResp3Str as the blocking method. When a sync method and its
    ''' Begin/End pair disagree on types, WCF rejects the contract when the channel is built.
    ''' </summary>
    Function EndSnimi_CarinskeTarife(ByVal result As System.IAsyncResult) As SifResp3Str
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_CarinskeTarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_CarinskeTarifeResponse")>  _
    Function Brisi_CarinskeTarife(ByVal Firma As String, ByVal ID As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_CarinskeTarife", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_CarinskeTarifeResponse")>  _
    Function BeginBrisi_CarinskeTarife(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_CarinskeTarife(ByVal result As System.IAsyncResult) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Napomene", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_NapomeneResponse")>  _
    Function Snimi_Napomene(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Napomene", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_NapomeneResponse")>  _
    Function BeginSnimi_Napomene(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Napomene(ByVal result As System.IAsyncResult) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Napomene", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_NapomeneResponse")>  _
    Function Brisi_Napomene(ByVal Firma As String, ByVal ID As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Napomene", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_NapomeneResponse")>  _
    Function BeginBrisi_Napomene(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Napomene(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The SifReq3 object is serialized into the message. Anything the service does to what it
    ''' receives does not change the caller's object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_NacinPlacanja", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_NacinPlacanjaResponse")>  _
    Function Snimi_NacinPlacanja(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_NacinPlacanja", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_NacinPlacanjaResponse")>  _
    Function BeginSnimi_NacinPlacanja(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_NacinPlacanja(ByVal result As System.IAsyncResult) As SifResp3
    
    ''' <summary>
    ''' The String ID is sent as given. An empty string arrives as an empty element, while Nothing
    ''' arrives as a nil element, and the service receives the two differently.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_NacinPlacanja", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_NacinPlacanjaResponse")>  _
    Function Brisi_NacinPlacanja(ByVal Firma As String, ByVal ID As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_NacinPlacanja", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_NacinPlacanjaResponse")>  _
    Function BeginBrisi_NacinPlacanja(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_NacinPlacanja(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Sends only Firma and sMessage. The Boolean result and the returned sMessage come back in one
    ''' reply, so they always describe the same call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Import_KursnaLista", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Import_KursnaListaResponse")>  _
    Function Import_KursnaLista(ByVal Firma As String, ByRef sMessage As String) As Boolean
    
    ''' <summary>
    ''' Only Firma and the outgoing sMessage go out here. The Boolean and the returned text are both
    ''' collected from EndImport_KursnaLista.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Import_KursnaLista", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Import_KursnaListaResponse")>  _
    Function BeginImport_KursnaLista(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Pass a variable as sMessage, not a literal or expression. VB accepts a non-variable for a
    ''' ByRef parameter but silently discards the text written back to it.
    ''' </summary>
    Function EndImport_KursnaLista(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_KursnaLista", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_KursnaListaResponse")>  _
    Function Snimi_KursnaLista(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_KursnaLista", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_KursnaListaResponse")>  _
    Function BeginSnimi_KursnaLista(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_KursnaLista(ByVal result As System.IAsyncResult) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_KursnaLista", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_KursnaListaResponse")>  _
    Function Brisi_KursnaLista(ByVal Firma As String, ByVal ID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_KursnaLista", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_KursnaListaResponse")>  _
    Function BeginBrisi_KursnaLista(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_KursnaLista(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Datum is serialized with its DateTimeKind: a Utc value carries a Z suffix, a Local value the
    ''' client's offset, and an Unspecified value neither. The same calendar date can therefore be
    ''' read differently by the service depending on how the caller built it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Kurs_Postoji", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Kurs_PostojiResponse")>  _
    Function Kurs_Postoji(ByVal Firma As String, ByVal Datum As Date, ByRef sMessage As String) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Kurs_Postoji", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Kurs_PostojiResponse")>  _
    Function BeginKurs_Postoji(ByVal Firma As String, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The Boolean and sMessage come from a single reply. Reading the variable that was given to
    ''' Begin, instead of the one given to End, shows only the text that was sent.
    ''' </summary>
    Function EndKurs_Postoji(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' NovaSifra comes before StaraSifra, and both are Strings, so swapping the two arguments
    ''' compiles and sends each value in the other's role. UpdatePostojeceg is a Short, so a Boolean
    ''' True passed to it converts to -1 under Option Strict Off.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/PromjenaSifre_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici/PromjenaSifre_PartneriResponse")>  _
    Function PromjenaSifre_Partneri(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByRef sMessage As String) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/PromjenaSifre_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici/PromjenaSifre_PartneriResponse")>  _
    Function BeginPromjenaSifre_Partneri(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPromjenaSifre_Partneri(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_PolitikeResponse")>  _
    Function Snimi_Politike(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_PolitikeResponse")>  _
    Function BeginSnimi_Politike(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Politike(ByVal result As System.IAsyncResult) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Politike", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_PolitikeResponse")>  _
    Function Brisi_Politike(ByVal Firma As String, ByVal ID As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Politike", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_PolitikeResponse")>  _
    Function BeginBrisi_Politike(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Politike(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' The operation text reads Politke here, not Politike as in the neighbouring calls. The method
    ''' name and both Action strings must keep exactly this text, because it is what the service
    ''' dispatches on. The input is a Naziv string rather than an ID.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/BrisiSVE_Politke", ReplyAction:="http://tempuri.org/ICloudSifrarnici/BrisiSVE_PolitkeResponse")>  _
    Function BrisiSVE_Politke(ByVal Firma As String, ByVal Naziv As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/BrisiSVE_Politke", ReplyAction:="http://tempuri.org/ICloudSifrarnici/BrisiSVE_PolitkeResponse")>  _
    Function BeginBrisiSVE_Politke(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisiSVE_Politke(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' IDS is one String, not a list. However several keys are packed into it is a convention
    ''' shared with the service, and the type system does not check it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Politike_Multiple", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_Politike_MultipleResponse")>  _
    Function Brisi_Politike_Multiple(ByVal Firma As String, ByVal IDS As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Politike_Multiple", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_Politike_MultipleResponse")>  _
    Function BeginBrisi_Politike_Multiple(ByVal Firma As String, ByVal IDS As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Politike_Multiple(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Sends only FirmaID and gets a Boolean back. The call carries no record key or data, so what
    ''' it affects is decided entirely by the service for that FirmaID.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Update_Politike_VrijemeDo", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Update_Politike_VrijemeDoResponse")>  _
    Function Update_Politike_VrijemeDo(ByVal FirmaID As String) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Update_Politike_VrijemeDo", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Update_Politike_VrijemeDoResponse")>  _
    Function BeginUpdate_Politike_VrijemeDo(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndUpdate_Politike_VrijemeDo(ByVal result As System.IAsyncResult) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Troskovi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_TroskoviResponse")>  _
    Function Snimi_Troskovi(ByVal request As SifReq3) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Troskovi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_TroskoviResponse")>  _
    Function BeginSnimi_Troskovi(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Troskovi(ByVal result As System.IAsyncResult) As SifResp3
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Troskovi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_TroskoviResponse")>  _
    Function Brisi_Troskovi(ByVal Firma As String, ByVal ID As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Troskovi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_TroskoviResponse")>  _
    Function BeginBrisi_Troskovi(ByVal Firma As String, ByVal ID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Troskovi(ByVal result As System.IAsyncResult) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Stalna", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_StalnaResponse")>  _
    Function Snimi_Stalna(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Stalna", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_StalnaResponse")>  _
    Function BeginSnimi_Stalna(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Stalna(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Brisi_Stalna, Brisi_NomGrupe and Brisi_Sitni name their String key Sifra, unlike the ID or
    ''' Konto keys elsewhere. The element sent takes this parameter name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Stalna", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_StalnaResponse")>  _
    Function Brisi_Stalna(ByVal Firma As String, ByVal Sifra As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Stalna", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_StalnaResponse")>  _
    Function BeginBrisi_Stalna(ByVal Firma As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Stalna(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' isNew is a plain Boolean. Under Option Strict Off an Integer argument converts, with 0
    ''' becoming False and any other value, for example 2, becoming True.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_NomGrupe", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_NomGrupeResponse")>  _
    Function Snimi_NomGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_NomGrupe", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_NomGrupeResponse")>  _
    Function BeginSnimi_NomGrupe(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_NomGrupe(ByVal result As System.IAsyncResult) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_NomGrupe", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_NomGrupeResponse")>  _
    Function Brisi_NomGrupe(ByVal Firma As String, ByVal Sifra As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_NomGrupe", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_NomGrupeResponse")>  _
    Function BeginBrisi_NomGrupe(ByVal Firma As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_NomGrupe(ByVal result As System.IAsyncResult) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Sitni", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_SitniResponse")>  _
    Function Snimi_Sitni(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Sitni", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_SitniResponse")>  _
    Function BeginSnimi_Sitni(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Sitni(ByVal result As System.IAsyncResult) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Sitni", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_SitniResponse")>  _
    Function Brisi_Sitni(ByVal Firma As String, ByVal Sifra As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Brisi_Sitni", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Brisi_SitniResponse")>  _
    Function BeginBrisi_Sitni(ByVal Firma As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndBrisi_Sitni(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Returns a DataSet and sMessage from one reply. The DataSet is rebuilt from the reply's
    ''' schema and rows, so each call yields a new DataSet. If the service returns none, the result
    ''' is Nothing, and code binding it must check for that.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/PopulateGrid_Reversi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/PopulateGrid_ReversiResponse")>  _
    Function PopulateGrid_Reversi(ByVal Firma As String, ByVal MyPosiljalac As String, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/PopulateGrid_Reversi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/PopulateGrid_ReversiResponse")>  _
    Function BeginPopulateGrid_Reversi(ByVal Firma As String, ByVal MyPosiljalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The DataSet and sMessage from one reply are split between End's return value and its ByRef
    ''' parameter, so both must be taken from the same End call.
    ''' </summary>
    Function EndPopulateGrid_Reversi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Returns a Boolean, unlike the String or response-object results of the other Snimi_ calls.
    ''' The caller tests True or False and reads any text from sMessage.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Revers", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_ReversResponse")>  _
    Function Snimi_Revers(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Revers", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_ReversResponse")>  _
    Function BeginSnimi_Revers(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Revers(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
    
    ''' <summary>
    ''' Takes three Strings in the order Firma, zaSifru, MyPosiljalac, so a swap compiles unnoticed.
    ''' In PopulateGrid_Reversi and Snimi_Revers, MyPosiljalac comes directly after Firma instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Print_Reversi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Print_ReversiResponse")>  _
    Function Print_Reversi(ByVal Firma As String, ByVal zaSifru As String, ByVal MyPosiljalac As String, ByRef sMessage As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Print_Reversi", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Print_ReversiResponse")>  _
    Function BeginPrint_Reversi(ByVal Firma As String, ByVal zaSifru As String, ByVal MyPosiljalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPrint_Reversi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Three Strings go out and one String comes back, so the contract says nothing about how the
    ''' answer is encoded. Any convention for reading it lives in the calling code and the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/ProvjeraBrisanja_Detalji", ReplyAction:="http://tempuri.org/ICloudSifrarnici/ProvjeraBrisanja_DetaljiResponse")>  _
    Function ProvjeraBrisanja_Detalji(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal Vrijednost As String) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/ProvjeraBrisanja_Detalji", ReplyAction:="http://tempuri.org/ICloudSifrarnici/ProvjeraBrisanja_DetaljiResponse")>  _
    Function BeginProvjeraBrisanja_Detalji(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal Vrijednost As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndProvjeraBrisanja_Detalji(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' A Sub, but not one-way: it has a ReplyAction and no IsOneWay, so the caller still waits for
    ''' the reply. A fault raised by the service surfaces here as an exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SaveFirmaSettings", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SaveFirmaSettingsResponse")>  _
    Sub SaveFirmaSettings(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Naziv As String, ByVal Value1 As String, ByVal Value2 As String)
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SaveFirmaSettings", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SaveFirmaSettingsResponse")>  _
    Function BeginSaveFirmaSettings(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal Naziv As String, ByVal Value1 As String, ByVal Value2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Returns nothing, yet must still be called with Begin's IAsyncResult. Without it, the
    ''' completion and any fault from SaveFirmaSettings are never observed.
    ''' </summary>
    Sub EndSaveFirmaSettings(ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' Like SaveFirmaSettings, this Sub is request-reply, so the caller learns of success only by
    ''' the call returning without an exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/RemoveFirmaSettings", ReplyAction:="http://tempuri.org/ICloudSifrarnici/RemoveFirmaSettingsResponse")>  _
    Sub RemoveFirmaSettings(ByVal FirmaID As String, ByVal Naziv As String)
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/RemoveFirmaSettings", ReplyAction:="http://tempuri.org/ICloudSifrarnici/RemoveFirmaSettingsResponse")>  _
    Function BeginRemoveFirmaSettings(ByVal FirmaID As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Sub EndRemoveFirmaSettings(ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' Takes only FirmaID, without the Naziv that SaveFirmaSettings and RemoveFirmaSettings pass,
    ''' and returns the reply's DataSet.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/LoadFirmaSettings", ReplyAction:="http://tempuri.org/ICloudSifrarnici/LoadFirmaSettingsResponse")>  _
    Function LoadFirmaSettings(ByVal FirmaID As String) As System.Data.DataSet
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/LoadFirmaSettings", ReplyAction:="http://tempuri.org/ICloudSifrarnici/LoadFirmaSettingsResponse")>  _
    Function BeginLoadFirmaSettings(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndLoadFirmaSettings(ByVal result As System.IAsyncResult) As System.Data.DataSet
    
    ''' <summary>
    ''' Returns SifResp1, while Snimi_Politike returns SifResp3, although all three Politike save
    ''' calls take SifReq3. When switching between them, the caller's result handling must change
    ''' with the return type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_New_DT", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_New_DTResponse")>  _
    Function Snimi_Politike_New_DT(ByVal request As SifReq3) As SifResp1
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_New_DT", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_New_DTResponse")>  _
    Function BeginSnimi_Politike_New_DT(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Politike_New_DT(ByVal result As System.IAsyncResult) As SifResp1
    
    ''' <summary>
    ''' Same SifReq3-to-SifResp1 signature as Snimi_Politike_New_DT, so calling one in place of the
    ''' other compiles. Only the Action text keeps them apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_Izmjeni", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_IzmjeniResponse")>  _
    Function Snimi_Politike_Izmjeni(ByVal request As SifReq3) As SifResp1
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_Izmjeni", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_Politike_IzmjeniResponse")>  _
    Function BeginSnimi_Politike_Izmjeni(ByVal request As SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSnimi_Politike_Izmjeni(ByVal result As System.IAsyncResult) As SifResp1
    
    ''' <summary>
    ''' Returns a Long. Storing it in an Integer variable compiles under Option Strict Off but
    ''' throws OverflowException once the value passes 2147483647. Tip is a Short, so 32767 is the
    ''' largest value it can carry.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Partneri_DajSljedeciBroj", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Partneri_DajSljedeciBrojResponse")>  _
    Function Partneri_DajSljedeciBroj(ByVal FirmaID As String, ByVal Tip As Short) As Long
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Partneri_DajSljedeciBroj", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Partneri_DajSljedeciBrojResponse")>  _
    Function BeginPartneri_DajSljedeciBroj(ByVal FirmaID As String, ByVal Tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPartneri_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Long
    
    ''' <summary>
    ''' Returns an Integer, narrower than Partneri_DajSljedeciBroj's Long. Keep each return type as
    ''' declared, because the reply's value is read as exactly this type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Stalna_DajSljedeciBroj", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Stalna_DajSljedeciBrojResponse")>  _
    Function Stalna_DajSljedeciBroj(ByVal FirmaID As String) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Stalna_DajSljedeciBroj", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Stalna_DajSljedeciBrojResponse")>  _
    Function BeginStalna_DajSljedeciBroj(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndStalna_DajSljedeciBroj(ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' Godina goes out as an Integer, but the result comes back as a String, so the caller must
    ''' convert it before treating it as a number.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DajMiSljedeciBrojDokumenta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DajMiSljedeciBrojDokumentaResponse")>  _
    Function SS_INV_DajMiSljedeciBrojDokumenta(ByVal FirmaID As String, ByVal Godina As Integer) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DajMiSljedeciBrojDokumenta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DajMiSljedeciBrojDokumentaResponse")>  _
    Function BeginSS_INV_DajMiSljedeciBrojDokumenta(ByVal FirmaID As String, ByVal Godina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSS_INV_DajMiSljedeciBrojDokumenta(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Inputs are FirmaID, ZagID, Dok and Godina, in that order. Dok is the only String among the
    ''' Integers, so a misplaced Dok is converted or rejected at run time rather than at compile
    ''' time. The Integer result and sMessage come from one reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DaLiInventuraSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DaLiInventuraSaOvimBrojemVecPostojiResponse")>  _
    Function SS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dok As String, ByVal Godina As Integer, ByRef sMessage As String) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DaLiInventuraSaOvimBrojemVecPostoji", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DaLiInventuraSaOvimBrojemVecPostojiResponse")>  _
    Function BeginSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dok As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSS_INV_DaLiInventuraSaOvimBrojemVecPostoji(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' sMessage is ByVal here, unlike the ByRef sMessage of
    ''' SS_INV_DaLiInventuraSaOvimBrojemVecPostoji, so it travels only in the request and the
    ''' caller's variable is left unchanged. The Integer return is the only value that comes back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveZag", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveZagResponse")>  _
    Function SS_INV_SaveZag(ByVal FirmaID As String, ByVal ZagID_Minus1New As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Napomena As String, ByVal sMessage As String) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveZag", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveZagResponse")>  _
    Function BeginSS_INV_SaveZag(ByVal FirmaID As String, ByVal ZagID_Minus1New As Integer, ByVal Dok As String, ByVal DatDok As Date, ByVal Napomena As String, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' Takes only the IAsyncResult, because the ByVal sMessage has nothing to return. Compare
    ''' EndSS_INV_DeleteZag, whose ByRef sMessage comes before result.
    ''' </summary>
    Function EndSS_INV_SaveZag(ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' A Sub with a ByRef sMessage, so the text the reply places in sMessage is the only data that
    ''' comes back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_KreirajSveStavkeZaInventuru", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_KreirajSveStavkeZaInventuruResponse")>  _
    Sub SS_INV_KreirajSveStavkeZaInventuru(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByRef sMessage As String)
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_KreirajSveStavkeZaInventuru", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_KreirajSveStavkeZaInventuruResponse")>  _
    Function BeginSS_INV_KreirajSveStavkeZaInventuru(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' The only way to read the reply's sMessage for this Sub operation. Skipping End loses both
    ''' that text and any fault.
    ''' </summary>
    Sub EndSS_INV_KreirajSveStavkeZaInventuru(ByRef sMessage As String, ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' SS_INV_DeleteZag and SS_INV_DeleteSta share the FirmaID, Integer, ByRef String shape, so
    ''' passing a ZagID to the second compiles and reaches the other operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteZag", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteZagResponse")>  _
    Sub SS_INV_DeleteZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String)
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteZag", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteZagResponse")>  _
    Function BeginSS_INV_DeleteZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Sub EndSS_INV_DeleteZag(ByRef sMessage As String, ByVal result As System.IAsyncResult)
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteSta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteStaResponse")>  _
    Sub SS_INV_DeleteSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String)
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteSta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_DeleteStaResponse")>  _
    Function BeginSS_INV_DeleteSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Sub EndSS_INV_DeleteSta(ByRef sMessage As String, ByVal result As System.IAsyncResult)
    
    ''' <summary>
    ''' Nine inputs. StaID_Minus1New and ZagID are adjacent Integers, and Napomena and ObrJed are
    ''' adjacent Strings, so swaps inside either pair compile silently. Status and Rashod are
    ''' Shorts. As in SS_INV_SaveZag, sMessage is ByVal, and the Integer is the only result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveSta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveStaResponse")>  _
    Function SS_INV_SaveSta(ByVal FirmaID As String, ByVal StaID_Minus1New As Integer, ByVal ZagID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal Napomena As String, ByVal ObrJed As String, ByVal Rashod As Short, ByVal sMessage As String) As Integer
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveSta", ReplyAction:="http://tempuri.org/ICloudSifrarnici/SS_INV_SaveStaResponse")>  _
    Function BeginSS_INV_SaveSta(ByVal FirmaID As String, ByVal StaID_Minus1New As Integer, ByVal ZagID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal Napomena As String, ByVal ObrJed As String, ByVal Rashod As Short, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndSS_INV_SaveSta(ByVal result As System.IAsyncResult) As Integer
    
    ''' <summary>
    ''' Sends a whole DataSet with FirmaID and returns a String. The size limits that apply to such
    ''' a message come from the binding configuration, not from this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Partneri_ImportExcel", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Partneri_ImportExcelResponse")>  _
    Function Partneri_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Partneri_ImportExcel", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Partneri_ImportExcelResponse")>  _
    Function BeginPartneri_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    Function EndPartneri_ImportExcel(ByVal result As System.IAsyncResult) As String
    
    ''' <summary>
    ''' Sends a classMojaFirma object alongside the Firma string. That type is serialized into the
    ''' request, so its members can change only together with what the service expects.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici/Snimi_MojaFirma", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_MojaFirmaResponse")>  _
    Function Snimi_MojaFirma(ByVal Firma As String, ByVal cFirma As classMojaFirma) As String
    
    <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudSifrarnici/Snimi_MojaFirma", ReplyAction:="http://tempuri.org/ICloudSifrarnici/Snimi_MojaFirmaResponse")>  _
    Function BeginSnimi_MojaFirma(ByVal Firma As String, ByVal cFirma As classMojaFirma, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
    
    ''' <summary>
    ''' An exception thrown inside the callback, for example by this End call, does not reach the
    ''' code that called Begin, so the callback must handle it itself.
    ''' </summary>
    Function EndSnimi_MojaFirma(ByVal result As System.IAsyncResult) As String
End Interface
End Namespace
