' Declares the client-side WCF service contract for one remote service. Every operation appears as
' a blocking method plus a Begin/End pair in the asynchronous programming model, and each pair
' shares its blocking twin's Action and ReplyAction, so all three forms send and receive the same
' SOAP messages. A caller either calls the blocking method, or calls Begin with a callback and
' state and later passes the returned IAsyncResult to End, which yields the return value and any
' ByRef outputs. Every operation takes a FirmaID or Firma string first, and results come back as
' DataSets, byte arrays, strings or scalars. Option Strict and Option Explicit force declared
' variables and explicit narrowing conversions at every call site.
Option Strict On
Option Explicit On


Namespace CloudAlati
    
    ''' <summary>
    ''' GeneratedCodeAttribute records System.ServiceModel as the producer of this type, and
    ''' code-analysis tools read it to treat the type as generated. ConfigurationName ties the
    ''' contract to client endpoint entries whose contract attribute reads CloudAlati.ICloudAlati,
    ''' so configuration must match that string, not the VB namespace or interface name.
    ''' ServiceContractAttribute gives no Namespace, so the contract uses WCF's default XML
    ''' namespace, the same one that begins each Action and ReplyAction below. A server that
    ''' declares another namespace would not match these messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudAlati.ICloudAlati")>  _
    Public Interface ICloudAlati
        
        ''' <summary>
        ''' The blocking form holds the calling thread until the reply has been read. The returned
        ''' DataSet serializes itself with an inline schema, so the client rebuilds tables and
        ''' column types without a typed DataSet. Operation and parameter names such as FirmaID and
        ''' Godina become element names in the SOAP body. Renaming them here without the same change
        ''' on the server breaks deserialization, even though the Action still matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CallCentar_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_PopulateGridResponse")>  _
        Function CallCentar_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' AsyncPattern:=true with the same Action and ReplyAction makes Begin and End a second
        ''' client-side view of the single operation above, not a separate operation. Begin sends
        ''' the request and returns an IAsyncResult at once. The callback runs when the reply is
        ''' ready, possibly on a thread other than the caller's, and asyncState comes back unchanged
        ''' through IAsyncResult.AsyncState, so one callback can tell its calls apart. WCF requires
        ''' callback and asyncState to be the last two parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CallCentar_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_PopulateGridResponse")>  _
        Function BeginCallCentar_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no OperationContractAttribute because WCF finds them by pairing the
        ''' End prefix with the Begin method's name. End blocks if the reply has not arrived yet,
        ''' then returns the DataSet or rethrows any fault or communication error of the call, so
        ''' exception handling belongs around End rather than Begin. Pass it the IAsyncResult that
        ''' Begin returned, once.
        ''' </summary>
        Function EndCallCentar_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Seven scalar inputs and an Integer result. Zavrseno is an Integer, not a Boolean, so a
        ''' call site holding a Boolean must convert it explicitly under Option Strict, and
        ''' CInt(True) gives -1 in VB, not 1. A String argument passed as Nothing travels as a nil
        ''' element, which is distinct on the wire from an empty string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CallCentar_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_SnimiResponse")>  _
        Function CallCentar_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal Vrsta As String, ByVal Napomena As String, ByVal Opis As String, ByVal Zavrseno As Integer) As Integer
        
        ''' <summary>
        ''' The Begin list repeats the blocking list in the same order and appends callback and
        ''' asyncState. A parameter added to one form and not the other would leave one Action with
        ''' two different message shapes, so both lists must change together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CallCentar_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_SnimiResponse")>  _
        Function BeginCallCentar_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal Vrsta As String, ByVal Napomena As String, ByVal Opis As String, ByVal Zavrseno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Integer is a value type, so End cannot return Nothing for a failed call; failure shows
        ''' up only as an exception thrown from End. After a communication exception the channel may
        ''' be left Faulted and unusable for further calls, while a FaultException carried in a
        ''' reply does not by itself end the channel.
        ''' </summary>
        Function EndCallCentar_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' The record is addressed by an Integer ID and the answer is a String, unlike
        ''' CirPisma_Brisi and Obrazac1450_Brisi below, which return Boolean; a caller here has to
        ''' interpret the returned text itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CallCentar_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_BrisiResponse")>  _
        Function CallCentar_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' If End is never called, a fault from this call is never observed, so the callback should
        ''' call End itself rather than only noting that the call completed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CallCentar_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_BrisiResponse")>  _
        Function BeginCallCentar_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCallCentar_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Only FirmaID goes out and a whole DataSet comes back, so the reply size is bounded by
        ''' the binding's MaxReceivedMessageSize and reader quotas. An oversized reply fails as a
        ''' communication exception, with no partial DataSet delivered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CallCentar_PopulateMRUNapomene", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_PopulateMRUNapomeneResponse")>  _
        Function CallCentar_PopulateMRUNapomene(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' asyncState is opaque to WCF and is never sent; it can carry whatever object the callback
        ''' needs to fill once the DataSet arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CallCentar_PopulateMRUNapomene", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_PopulateMRUNapomeneResponse")>  _
        Function BeginCallCentar_PopulateMRUNapomene(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCallCentar_PopulateMRUNapomene(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns the export as a Byte() and also the String Odgovor. A ByRef parameter travels in
        ''' the request and again in the reply, and in the blocking form the reply's value
        ''' overwrites the caller's variable. Passing a literal or a read-only expression makes VB
        ''' copy it into a hidden temporary, so the returned text is lost. In text bindings the
        ''' bytes travel base64 encoded, about four characters per three bytes, so a 300000-byte
        ''' export takes roughly 400000 characters and the MaxArrayLength reader quota applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_Export_MFBanka", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Export_MFBankaResponse")>  _
        Function Virmani_Export_MFBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String) As Byte()
        
        ''' <summary>
        ''' Odgovor is ByRef on Begin too, but only its outgoing value is used there. The value the
        ''' server sends back is delivered through End's Odgovor, not written into the variable
        ''' given to Begin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_Export_MFBanka", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Export_MFBankaResponse")>  _
        Function BeginVirmani_Export_MFBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The ByRef output comes before the IAsyncResult because WCF requires the IAsyncResult to
        ''' be the End method's last parameter. Where an operation has several outputs, they follow
        ''' the order of the blocking signature.
        ''' </summary>
        Function EndVirmani_Export_MFBanka(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same shape as the export above, with FirmaID, JP and a ByRef Odgovor returning a Byte().
        ''' The two differ only in Action, so the Action string alone decides which server routine
        ''' produces the bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_Export_MojaBanka", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Export_MojaBankaResponse")>  _
        Function Virmani_Export_MojaBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_Export_MojaBanka", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Export_MojaBankaResponse")>  _
        Function BeginVirmani_Export_MojaBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_Export_MojaBanka(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' The result comes back as Decimal, serialized as xs:decimal, so the value crosses the
        ''' wire without the binary rounding a Double would bring. Partner is a String code, not a
        ''' numeric key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CallCentar_PartnerSaldo", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_PartnerSaldoResponse")>  _
        Function CallCentar_PartnerSaldo(ByVal FirmaID As String, ByVal Partner As String) As Decimal
        
        ''' <summary>
        ''' Passing Nothing as callback is allowed; the caller can then poll
        ''' IAsyncResult.IsCompleted or wait on AsyncWaitHandle, and must still call End to obtain
        ''' the Decimal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CallCentar_PartnerSaldo", ReplyAction:="http://tempuri.org/ICloudAlati/CallCentar_PartnerSaldoResponse")>  _
        Function BeginCallCentar_PartnerSaldo(ByVal FirmaID As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Decimal, like Integer, cannot be Nothing, so End either returns a number or throws.
        ''' </summary>
        Function EndCallCentar_PartnerSaldo(ByVal result As System.IAsyncResult) As Decimal
        
        ''' <summary>
        ''' Parameters here are named Firma rather than FirmaID. Since parameter names become
        ''' element names in the message, the server's operation must use the same spelling, and
        ''' unifying the names on this side alone would break the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Log_Delete", ReplyAction:="http://tempuri.org/ICloudAlati/Log_DeleteResponse")>  _
        Function Log_Delete(ByVal Firma As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Log_Delete", ReplyAction:="http://tempuri.org/ICloudAlati/Log_DeleteResponse")>  _
        Function BeginLog_Delete(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLog_Delete(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' UserID is a String here, while FU_Knjizi and EMI_GetUserObrJed take a System.Guid under
        ''' the same name. A Guid passed here must first be turned into text, and the chosen format
        ''' specifier decides whether braces and hyphens appear, for example "D" gives hyphens
        ''' without braces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Log_DeleteAll", ReplyAction:="http://tempuri.org/ICloudAlati/Log_DeleteAllResponse")>  _
        Function Log_DeleteAll(ByVal Firma As String, ByVal UserID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Log_DeleteAll", ReplyAction:="http://tempuri.org/ICloudAlati/Log_DeleteAllResponse")>  _
        Function BeginLog_DeleteAll(ByVal Firma As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLog_DeleteAll(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The JSON arrives as a plain String escaped inside the SOAP body, and the caller has to
        ''' parse it. sp is sent exactly as given, with no checking on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/GetJSONText", ReplyAction:="http://tempuri.org/ICloudAlati/GetJSONTextResponse")>  _
        Function GetJSONText(ByVal FirmaID As String, ByVal sp As String) As String
        
        ''' <summary>
        ''' AsyncWaitHandle on the returned IAsyncResult can be waited on with a timeout to block
        ''' for the reply; End must still be called afterwards to get the String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/GetJSONText", ReplyAction:="http://tempuri.org/ICloudAlati/GetJSONTextResponse")>  _
        Function BeginGetJSONText(ByVal FirmaID As String, ByVal sp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetJSONText(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Broj is a String key, unlike the Integer IDs of CallCentar_Brisi and Virmani_Brisi, so
        ''' leading zeros, spaces and letter case are all part of the value sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniIno_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_BrisiResponse")>  _
        Function PutniIno_Brisi(ByVal Firma As String, ByVal Broj As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniIno_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_BrisiResponse")>  _
        Function BeginPutniIno_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End returns the String from the reply, or Nothing if the server sent a nil element, so a
        ''' caller comparing the result to text should allow for Nothing.
        ''' </summary>
        Function EndPutniIno_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isNew and a DataSet go in, a String comes back, and sMessage returns a second String. A
        ''' DataSet crosses the wire as schema plus DiffGram, which carries each row's RowState and
        ''' original values. Calling AcceptChanges before sending removes the Added, Modified and
        ''' Deleted marks from what is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniIno_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_SnimiResponse")>  _
        Function PutniIno_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' DS is a reference, so rows changed between Begin and the moment the message is written
        ''' may or may not be included. Leave the DataSet untouched until End returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniIno_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_SnimiResponse")>  _
        Function BeginPutniIno_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End yields two values from one reply: the String result, and sMessage through its ByRef
        ''' parameter.
        ''' </summary>
        Function EndPutniIno_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' sMessage goes out with whatever the variable holds and comes back overwritten, so read
        ''' it only after the call returns. A message left over from an earlier call is sent along
        ''' unless the variable is cleared first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniIno_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_PopulateGridResponse")>  _
        Function PutniIno_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniIno_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_PopulateGridResponse")>  _
        Function BeginPutniIno_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniIno_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ID is a String here, while CirPisma_Print and CirPisma_Load take an Integer ID. Under
        ''' Option Strict, an Integer key must be converted with CStr or ToString, so 42 is sent as
        ''' the text "42".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniIno_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_PrintResponse")>  _
        Function PutniIno_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniIno_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_PrintResponse")>  _
        Function BeginPutniIno_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniIno_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Only Firma goes in and the result is a String, so any numbering format is decided on the
        ''' server; nothing in the signature links this value to a later PutniIno_Snimi call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniIno_GetNextNalog", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_GetNextNalogResponse")>  _
        Function PutniIno_GetNextNalog(ByVal Firma As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniIno_GetNextNalog", ReplyAction:="http://tempuri.org/ICloudAlati/PutniIno_GetNextNalogResponse")>  _
        Function BeginPutniIno_GetNextNalog(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniIno_GetNextNalog(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as PutniIno_Brisi. The two differ only in method name and Action, so
        ''' calling the wrong one still compiles and reaches a different server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniNalozi_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_BrisiResponse")>  _
        Function PutniNalozi_Brisi(ByVal Firma As String, ByVal Broj As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniNalozi_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_BrisiResponse")>  _
        Function BeginPutniNalozi_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniNalozi_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Identical in shape to PutniIno_Snimi. The blocking form holds the calling thread for the
        ''' whole round trip, including serialization of the DataSet, so UI code can use the Begin
        ''' form to stay responsive.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniNalozi_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_SnimiResponse")>  _
        Function PutniNalozi_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' A callback that updates controls must marshal back to the UI thread before touching
        ''' them, and it reads the reply's sMessage from End rather than from the variable passed
        ''' here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniNalozi_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_SnimiResponse")>  _
        Function BeginPutniNalozi_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniNalozi_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The DataSet and sMessage arrive in the same reply, so an empty table and a non-empty
        ''' sMessage can come back together; checking only one of them can miss the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniNalozi_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_PopulateGridResponse")>  _
        Function PutniNalozi_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniNalozi_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_PopulateGridResponse")>  _
        Function BeginPutniNalozi_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniNalozi_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ID travels as a String, and the reply holds data tables rather than a file's bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniNalozi_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_PrintResponse")>  _
        Function PutniNalozi_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniNalozi_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_PrintResponse")>  _
        Function BeginPutniNalozi_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniNalozi_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as PutniIno_GetNextNalog but with its own Action; as far as this contract
        ''' shows, the two return values are independent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniNalozi_GetNextNalog", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_GetNextNalogResponse")>  _
        Function PutniNalozi_GetNextNalog(ByVal Firma As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniNalozi_GetNextNalog", ReplyAction:="http://tempuri.org/ICloudAlati/PutniNalozi_GetNextNalogResponse")>  _
        Function BeginPutniNalozi_GetNextNalog(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniNalozi_GetNextNalog(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' A String key goes in and a String comes back. With a String result, a caller testing for
        ''' success has to compare text, so the exact reply strings are effectively part of the
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniVozila_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_BrisiResponse")>  _
        Function PutniVozila_Brisi(ByVal Firma As String, ByVal Broj As String) As String
        
        ''' <summary>
        ''' CompletedSynchronously on the returned IAsyncResult tells whether the callback already
        ''' ran on the calling thread before Begin returned, which matters if the caller holds a
        ''' lock across Begin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniVozila_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_BrisiResponse")>  _
        Function BeginPutniVozila_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniVozila_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes the DataSet after isNew, the same order as the other Putni _Snimi operations, and
        ''' returns a String; CirPisma_Snimi and Obrazac1450_Snimi reverse that order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniVozila_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_SnimiResponse")>  _
        Function PutniVozila_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniVozila_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_SnimiResponse")>  _
        Function BeginPutniVozila_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniVozila_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The DataSet comes back with its schema, so columns keep their types; a DataTable bound
        ''' directly to a grid shows whatever columns the server chose to send.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniVozila_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_PopulateGridResponse")>  _
        Function PutniVozila_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniVozila_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_PopulateGridResponse")>  _
        Function BeginPutniVozila_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniVozila_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ID is a String, and sMessage is returned ByRef alongside the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniVozila_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_PrintResponse")>  _
        Function PutniVozila_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniVozila_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_PrintResponse")>  _
        Function BeginPutniVozila_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniVozila_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Tip is a Byte, the only scalar Byte parameter in the contract, so it spans 0 to 255.
        ''' Under Option Strict an Integer must be converted with CByte, which throws
        ''' OverflowException for 256 or -1 before anything is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniVozila_I_Teratna_GetNextNalog", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_I_Teratna_GetNextNalogResponse")>  _
        Function PutniVozila_I_Teratna_GetNextNalog(ByVal Firma As String, ByVal Tip As Byte) As String
        
        ''' <summary>
        ''' A CByte overflow at the call site throws before Begin runs, so no request goes out and
        ''' there is no IAsyncResult to pass to End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniVozila_I_Teratna_GetNextNalog", ReplyAction:="http://tempuri.org/ICloudAlati/PutniVozila_I_Teratna_GetNextNalogResponse")>  _
        Function BeginPutniVozila_I_Teratna_GetNextNalog(ByVal Firma As String, ByVal Tip As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniVozila_I_Teratna_GetNextNalog(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as the other Putni _Brisi operations; the Action alone decides which
        ''' server routine receives Broj.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniTeretni_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_BrisiResponse")>  _
        Function PutniTeretni_Brisi(ByVal Firma As String, ByVal Broj As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniTeretni_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_BrisiResponse")>  _
        Function BeginPutniTeretni_Brisi(ByVal Firma As String, ByVal Broj As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniTeretni_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DataSet in, String out, with sMessage returned ByRef. Rows in DS marked Deleted travel
        ''' as such in the DiffGram, so the message carries removed rows as well as new and changed
        ''' ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniTeretni_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_SnimiResponse")>  _
        Function PutniTeretni_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniTeretni_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_SnimiResponse")>  _
        Function BeginPutniTeretni_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniTeretni_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The DataSet and sMessage come back in one round trip, and the DataSet's size counts
        ''' toward MaxReceivedMessageSize just as a Byte() does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniTeretni_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_PopulateGridResponse")>  _
        Function PutniTeretni_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniTeretni_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_PopulateGridResponse")>  _
        Function BeginPutniTeretni_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniTeretni_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes ID as a String, like the other Putni _Print operations, and returns tables plus
        ''' sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PutniTeretni_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_PrintResponse")>  _
        Function PutniTeretni_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PutniTeretni_Print", ReplyAction:="http://tempuri.org/ICloudAlati/PutniTeretni_PrintResponse")>  _
        Function BeginPutniTeretni_Print(ByVal Firma As String, ByVal ID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPutniTeretni_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Addressed by an Integer ID, as CallCentar_Brisi is, and answers with a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_BrisiResponse")>  _
        Function Virmani_Brisi(ByVal Firma As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_BrisiResponse")>  _
        Function BeginVirmani_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Unlike the Putni _Snimi operations, which return String, this one returns an Integer, so
        ''' their string-result handling cannot be reused here; sMessage still comes back ByRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_SnimiResponse")>  _
        Function Virmani_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_SnimiResponse")>  _
        Function BeginVirmani_Snimi(ByVal Firma As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Takes only Firma and returns the DataSet together with a ByRef sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_PopulateGridResponse")>  _
        Function Virmani_PopulateGrid(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_PopulateGridResponse")>  _
        Function BeginVirmani_PopulateGrid(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xNiz is a single String whose layout the server defines. Because it is plain text, any
        ''' separator and quoting must match what the server parses, and a longer xNiz enlarges one
        ''' request rather than adding calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_Print", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_PrintResponse")>  _
        Function Virmani_Print(ByVal Firma As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_Print", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_PrintResponse")>  _
        Function BeginVirmani_Print(ByVal Firma As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Date is a value type, so passing Nothing for Datum, poreskiOdDatum or poreskiDoDatum
        ''' sends DateTime.MinValue, not an empty value. Each Date travels as xs:dateTime and its
        ''' Kind decides whether an offset is written, so a Local value and an Unspecified one with
        ''' the same clock time can be read differently on the other side. iZbirno is a Short, so an
        ''' Integer needs CShort.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzPlata", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzPlataResponse")>  _
        Function Virmani_KreiranjeIzPlata(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal JibObrJed As Boolean, ByRef sMessage As String) As Boolean
        
        ''' <summary>
        ''' Three Booleans sit next to each other: bSaBrisanjemPrethodnih, ZdrZbirno and JibObrJed.
        ''' Swapping two of them at a call site compiles because their types match, so named
        ''' arguments such as ZdrZbirno:=True guard the order. All of them are repeated here, in the
        ''' blocking order, before callback and asyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzPlata", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzPlataResponse")>  _
        Function BeginVirmani_KreiranjeIzPlata(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal JibObrJed As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End returns the Boolean and writes sMessage from the same reply, so both describe the
        ''' same attempt.
        ''' </summary>
        Function EndVirmani_KreiranjeIzPlata(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Tip is a Short here, while CRM_SnimiTask takes Tip As Integer, so a value above 32767
        ''' cannot be sent through this parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_BrisiCijeliTip", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_BrisiCijeliTipResponse")>  _
        Function Virmani_BrisiCijeliTip(ByVal Firma As String, ByVal Tip As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_BrisiCijeliTip", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_BrisiCijeliTipResponse")>  _
        Function BeginVirmani_BrisiCijeliTip(ByVal Firma As String, ByVal Tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_BrisiCijeliTip(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' xTableName is sent as free text and a DataSet comes back; the DataSet's schema is what
        ''' carries column names and types to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/GetTableBluePrint", ReplyAction:="http://tempuri.org/ICloudAlati/GetTableBluePrintResponse")>  _
        Function GetTableBluePrint(ByVal Firma As String, ByVal xTableName As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/GetTableBluePrint", ReplyAction:="http://tempuri.org/ICloudAlati/GetTableBluePrintResponse")>  _
        Function BeginGetTableBluePrint(ByVal Firma As String, ByVal xTableName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetTableBluePrint(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Shares the dates, sMjesto, PozivNaBroj and flags of Virmani_KreiranjeIzPlata, but takes
        ''' a String xNizUgovora instead of an Integer zaZagID, and its Booleans are named
        ''' bBrisiPrethodne and bZbirno. Named arguments copied from the other call will therefore
        ''' not compile here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzUgovora", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzUgovoraResponse")>  _
        Function Virmani_KreiranjeIzUgovora(ByVal FirmaID As String, ByVal xNizUgovora As String, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bBrisiPrethodne As Boolean, ByVal bZbirno As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzUgovora", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzUgovoraResponse")>  _
        Function BeginVirmani_KreiranjeIzUgovora(ByVal FirmaID As String, ByVal xNizUgovora As String, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bBrisiPrethodne As Boolean, ByVal bZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_KreiranjeIzUgovora(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' A DataSet goes in and a String comes back, with no ByRef message, so the returned String
        ''' is the sole textual answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_Import_Subvencije", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Import_SubvencijeResponse")>  _
        Function Virmani_Import_Subvencije(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_Import_Subvencije", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Import_SubvencijeResponse")>  _
        Function BeginVirmani_Import_Subvencije(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_Import_Subvencije(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' IsOneWay:=true means there is no reply message and no ReplyAction. The call returns once
        ''' the request has been handed to the transport, so server exceptions never reach this
        ''' caller and nothing here confirms the work finished. Of the Sub operations in this
        ''' contract, only this one and CirPisma_Email are one-way; CRM_BrisiTask, CRM_Vrste_Brisi
        ''' and CRM_Kontakti_ZaduziRazduzi still wait for an empty reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_OsvjeziSelektovane")>  _
        Sub Virmani_OsvjeziSelektovane(ByVal FirmaID As String, ByVal nizVirmana As String)
        
        ''' <summary>
        ''' The async form repeats IsOneWay:=true so both forms describe the same one-way exchange;
        ''' its callback fires once the send completes, not when the server has acted on the
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, IsOneWay:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_OsvjeziSelektovane")>  _
        Function BeginVirmani_OsvjeziSelektovane(ByVal FirmaID As String, ByVal nizVirmana As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End returns nothing and only finishes the send; it can still throw if the message could
        ''' not be handed to the transport.
        ''' </summary>
        Sub EndVirmani_OsvjeziSelektovane(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The CSV arrives as raw bytes rather than text, so the caller decides how to save or
        ''' decode them; the signature implies no character encoding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_ExportCSV", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_ExportCSVResponse")>  _
        Function Virmani_ExportCSV(ByVal FirmaID As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_ExportCSV", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_ExportCSVResponse")>  _
        Function BeginVirmani_ExportCSV(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_ExportCSV(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as Virmani_ExportCSV; only the Action selects the server routine that
        ''' builds the bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_ExportCSV_BA", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_ExportCSV_BAResponse")>  _
        Function Virmani_ExportCSV_BA(ByVal FirmaID As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_ExportCSV_BA", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_ExportCSV_BAResponse")>  _
        Function BeginVirmani_ExportCSV_BA(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_ExportCSV_BA(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Carries the JP flag like the two earlier exports but has no ByRef message, so problems
        ''' can surface only as faults or in the bytes returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_ExportXML", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_ExportXMLResponse")>  _
        Function Virmani_ExportXML(ByVal FirmaID As String, ByVal JP As Boolean) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_ExportXML", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_ExportXMLResponse")>  _
        Function BeginVirmani_ExportXML(ByVal FirmaID As String, ByVal JP As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_ExportXML(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Returns a Byte() plus a ByRef sMessage. The neighbouring exports differ mainly in
        ''' whether that message parameter is present, so switching a call site between them means
        ''' adjusting the argument list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Hypo", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_HypoResponse")>  _
        Function Virmani_eBanking_Hypo(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Hypo", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_HypoResponse")>  _
        Function BeginVirmani_eBanking_Hypo(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_Hypo(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as the export above; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Raiffeisen", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_RaiffeisenResponse")>  _
        Function Virmani_eBanking_Raiffeisen(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Raiffeisen", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_RaiffeisenResponse")>  _
        Function BeginVirmani_eBanking_Raiffeisen(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_Raiffeisen(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' There is no ByRef sMessage here, so a call returns only bytes; an empty array and
        ''' Nothing are distinct results on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Intesa", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_IntesaResponse")>  _
        Function Virmani_eBanking_Intesa(ByVal FirmaID As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Intesa", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_IntesaResponse")>  _
        Function BeginVirmani_eBanking_Intesa(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_Intesa(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' CheckSum is a Short sent with the request, limited only by Short's range of -32768 to
        ''' 32767. The bytes come back with no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_TKDIS", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_TKDISResponse")>  _
        Function Virmani_eBanking_TKDIS(ByVal FirmaID As String, ByVal CheckSum As Short) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_TKDIS", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_TKDISResponse")>  _
        Function BeginVirmani_eBanking_TKDIS(ByVal FirmaID As String, ByVal CheckSum As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_TKDIS(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Takes only FirmaID and returns bytes, the same shape as the export two operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Unicredit", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_UnicreditResponse")>  _
        Function Virmani_eBanking_Unicredit(ByVal FirmaID As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Unicredit", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_UnicreditResponse")>  _
        Function BeginVirmani_eBanking_Unicredit(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_Unicredit(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Returns two things: the Byte() and the String retZaglavlje through ByRef. Both arrive in
        ''' the same reply, and until the call returns, the variable still holds what the caller
        ''' sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eExport_Unicredit", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eExport_UnicreditResponse")>  _
        Function Virmani_eExport_Unicredit(ByVal FirmaID As String, ByRef retZaglavlje As String) As Byte()
        
        ''' <summary>
        ''' retZaglavlje is ByRef on Begin as well, but only its outgoing value is used; the reply's
        ''' value is read through End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eExport_Unicredit", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eExport_UnicreditResponse")>  _
        Function BeginVirmani_eExport_Unicredit(ByVal FirmaID As String, ByRef retZaglavlje As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eExport_Unicredit(ByRef retZaglavlje As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' FirmaID in and bytes out, with no message parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Sberbank", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SberbankResponse")>  _
        Function Virmani_eBanking_Sberbank(ByVal FirmaID As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Sberbank", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SberbankResponse")>  _
        Function BeginVirmani_eBanking_Sberbank(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_Sberbank(ByVal result As System.IAsyncResult) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Union", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_UnionResponse")>  _
        Function Virmani_eBanking_Union(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Union", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_UnionResponse")>  _
        Function BeginVirmani_eBanking_Union(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_Union(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as the export before it: FirmaID in, with a Byte() and sMessage out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SELRENEX", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SELRENEXResponse")>  _
        Function Virmani_eBanking_SELRENEX(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SELRENEX", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SELRENEXResponse")>  _
        Function BeginVirmani_eBanking_SELRENEX(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_SELRENEX(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Sparkasse", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SparkasseResponse")>  _
        Function Virmani_eBanking_Sparkasse(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_Sparkasse", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_SparkasseResponse")>  _
        Function BeginVirmani_eBanking_Sparkasse(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_Sparkasse(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' This operation and the next share one prefix and identical signatures; only the last
        ''' part of the name, and with it the Action, tells them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPlace", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPlaceResponse")>  _
        Function Virmani_eBanking_ProCreditPlace(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPlace", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPlaceResponse")>  _
        Function BeginVirmani_eBanking_ProCreditPlace(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_ProCreditPlace(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPUZ", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPUZResponse")>  _
        Function Virmani_eBanking_ProCreditPUZ(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPUZ", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_eBanking_ProCreditPUZResponse")>  _
        Function BeginVirmani_eBanking_ProCreditPUZ(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_eBanking_ProCreditPUZ(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' KojeStavke is a Short passed straight through; the contract lists no allowed values, so
        ''' they are defined by the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/FUCjenovnik_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/FUCjenovnik_PopulateGridResponse")>  _
        Function FUCjenovnik_PopulateGrid(ByVal FirmaID As String, ByVal KojeStavke As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/FUCjenovnik_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/FUCjenovnik_PopulateGridResponse")>  _
        Function BeginFUCjenovnik_PopulateGrid(ByVal FirmaID As String, ByVal KojeStavke As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFUCjenovnik_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xPeriod is a String, not a pair of Dates, so its format is agreed with the server rather
        ''' than enforced by types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/FU_PovratNalogaGrid", ReplyAction:="http://tempuri.org/ICloudAlati/FU_PovratNalogaGridResponse")>  _
        Function FU_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/FU_PovratNalogaGrid", ReplyAction:="http://tempuri.org/ICloudAlati/FU_PovratNalogaGridResponse")>  _
        Function BeginFU_PovratNalogaGrid(ByVal FirmaID As String, ByVal xPeriod As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFU_PovratNalogaGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' sVN, sNalog and Datnalog go out, and a Boolean and sMessage come back. Datnalog cannot
        ''' be left empty, because Nothing becomes DateTime.MinValue.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/FU_VratiNalog", ReplyAction:="http://tempuri.org/ICloudAlati/FU_VratiNalogResponse")>  _
        Function FU_VratiNalog(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal Datnalog As Date, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/FU_VratiNalog", ReplyAction:="http://tempuri.org/ICloudAlati/FU_VratiNalogResponse")>  _
        Function BeginFU_VratiNalog(ByVal FirmaID As String, ByVal sVN As String, ByVal sNalog As String, ByVal Datnalog As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFU_VratiNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' UserID is a System.Guid here, serialized as its canonical hyphenated text, while
        ''' Log_DeleteAll takes UserID as a String. xNizFaktura is a single String and uGK a
        ''' Boolean, and the result is one String with no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/FU_Knjizi", ReplyAction:="http://tempuri.org/ICloudAlati/FU_KnjiziResponse")>  _
        Function FU_Knjizi(ByVal Firma As String, ByVal xNizFaktura As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Opis As String, ByVal UserID As System.Guid, ByVal uGK As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/FU_Knjizi", ReplyAction:="http://tempuri.org/ICloudAlati/FU_KnjiziResponse")>  _
        Function BeginFU_Knjizi(ByVal Firma As String, ByVal xNizFaktura As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Opis As String, ByVal UserID As System.Guid, ByVal uGK As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFU_Knjizi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Godina is a Short here, while CallCentar_PopulateGrid takes Godina As Integer, so a year
        ''' held in an Integer needs CShort. Datum_01_01_1900alAll is an ordinary Date; as a value
        ''' type it cannot be omitted and is sent with some value on every call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Log_Grid", ReplyAction:="http://tempuri.org/ICloudAlati/Log_GridResponse")>  _
        Function Log_Grid(ByVal Firma As String, ByVal Datum_01_01_1900alAll As Date, ByVal xLogEvent As String, ByVal xLogUserName As String, ByVal Godina As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Log_Grid", ReplyAction:="http://tempuri.org/ICloudAlati/Log_GridResponse")>  _
        Function BeginLog_Grid(ByVal Firma As String, ByVal Datum_01_01_1900alAll As Date, ByVal xLogEvent As String, ByVal xLogUserName As String, ByVal Godina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLog_Grid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' xTrazi is sent as plain text and a DataSet comes back. There is no ByRef message here,
        ''' unlike Obrazac1450_Grid, which has the same inputs plus sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CirPisma_Grid", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_GridResponse")>  _
        Function CirPisma_Grid(ByVal Firma As String, ByVal xTrazi As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CirPisma_Grid", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_GridResponse")>  _
        Function BeginCirPisma_Grid(ByVal Firma As String, ByVal xTrazi As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCirPisma_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer ID in, DataSet out; CirPisma_Print below has the same signature and differs only
        ''' by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CirPisma_Load", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_LoadResponse")>  _
        Function CirPisma_Load(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CirPisma_Load", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_LoadResponse")>  _
        Function BeginCirPisma_Load(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCirPisma_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' DS comes before isNew here, the reverse of the Putni and Virmani _Snimi operations.
        ''' Under Option Strict, a positional call in the other order will not compile, since a
        ''' Boolean cannot convert to a DataSet. The Integer result and sMessage come back together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CirPisma_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_SnimiResponse")>  _
        Function CirPisma_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CirPisma_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_SnimiResponse")>  _
        Function BeginCirPisma_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCirPisma_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Same inputs as CirPisma_Load, so the Action alone decides which tables come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CirPisma_Print", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_PrintResponse")>  _
        Function CirPisma_Print(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CirPisma_Print", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_PrintResponse")>  _
        Function BeginCirPisma_Print(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCirPisma_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Answers with a Boolean, unlike CallCentar_Brisi and Virmani_Brisi, which return String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CirPisma_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_BrisiResponse")>  _
        Function CirPisma_Brisi(ByVal Firma As String, ByVal ID As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CirPisma_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/CirPisma_BrisiResponse")>  _
        Function BeginCirPisma_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCirPisma_Brisi(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' One-way like Virmani_OsvjeziSelektovane: there is no reply, so the caller learns nothing
        ''' about whether the server finished, and server exceptions are not reported back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudAlati/CirPisma_Email")>  _
        Sub CirPisma_Email(ByVal Firma As String, ByVal ID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, IsOneWay:=true, Action:="http://tempuri.org/ICloudAlati/CirPisma_Email")>  _
        Function BeginCirPisma_Email(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End completes only the send of the one-way message.
        ''' </summary>
        Sub EndCirPisma_Email(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Adds a ByRef sMessage to the same inputs as CirPisma_Grid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Grid", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_GridResponse")>  _
        Function Obrazac1450_Grid(ByVal Firma As String, ByVal xTrazi As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Grid", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_GridResponse")>  _
        Function BeginObrazac1450_Grid(ByVal Firma As String, ByVal xTrazi As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrazac1450_Grid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' BR is a String key, so "007" and "7" are different values on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Load", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_LoadResponse")>  _
        Function Obrazac1450_Load(ByVal Firma As String, ByVal BR As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Load", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_LoadResponse")>  _
        Function BeginObrazac1450_Load(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrazac1450_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns Boolean, like CirPisma_Brisi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_BrisiResponse")>  _
        Function Obrazac1450_Brisi(ByVal Firma As String, ByVal BR As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_BrisiResponse")>  _
        Function BeginObrazac1450_Brisi(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrazac1450_Brisi(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' DS comes before isNew as in CirPisma_Snimi, but the result is a String and there is no
        ''' ByRef sMessage, so everything the caller learns arrives in that one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_SnimiResponse")>  _
        Function Obrazac1450_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_SnimiResponse")>  _
        Function BeginObrazac1450_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrazac1450_Snimi(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Print", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_PrintResponse")>  _
        Function Obrazac1450_Print(ByVal Firma As String, ByVal BR As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Print", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_PrintResponse")>  _
        Function BeginObrazac1450_Print(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrazac1450_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes BR and returns a String whose content the contract does not describe; its format
        ''' is defined by the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Copy", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_CopyResponse")>  _
        Function Obrazac1450_Copy(ByVal Firma As String, ByVal BR As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Obrazac1450_Copy", ReplyAction:="http://tempuri.org/ICloudAlati/Obrazac1450_CopyResponse")>  _
        Function BeginObrazac1450_Copy(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObrazac1450_Copy(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagID is an Integer and SaBrisanjem a Boolean sent as-is. The DataSet travels with
        ''' schema and DiffGram, as for the _Snimi operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/SS_INV_XMLImport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XMLImportResponse")>  _
        Function SS_INV_XMLImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/SS_INV_XMLImport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XMLImportResponse")>  _
        Function BeginSS_INV_XMLImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSS_INV_XMLImport(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagID is a String here, although SS_INV_XMLImport takes ZagID As Integer, so a value
        ''' moving between the two needs CStr or CInt. ObrJed_PraznoSve is plain text, and the bytes
        ''' come back with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/SS_INV_XMLExport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XMLExportResponse")>  _
        Function SS_INV_XMLExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/SS_INV_XMLExport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XMLExportResponse")>  _
        Function BeginSS_INV_XMLExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSS_INV_XMLExport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Jezik is sent as plain text alongside FirmaID, and a DataSet comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridPartneri", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridPartneriResponse")>  _
        Function CRM_PopulateGridPartneri(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridPartneri", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridPartneriResponse")>  _
        Function BeginCRM_PopulateGridPartneri(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_PopulateGridPartneri(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' PartnerID is a String, as Partner is in CallCentar_PartnerSaldo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridJournal", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridJournalResponse")>  _
        Function CRM_PopulateGridJournal(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridJournal", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridJournalResponse")>  _
        Function BeginCRM_PopulateGridJournal(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_PopulateGridJournal(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Slobodni is a Short, not a Boolean, so a call site holding a Boolean must convert it,
        ''' and CShort(True) is -1 in VB, not 1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridKontakti", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridKontaktiResponse")>  _
        Function CRM_PopulateGridKontakti(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal Slobodni As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridKontakti", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridKontaktiResponse")>  _
        Function BeginCRM_PopulateGridKontakti(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal Slobodni As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_PopulateGridKontakti(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Partner_PraznoSveMoje is a single String whose accepted values the server defines;
        ''' sMessage comes back ByRef beside the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridTasks", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridTasksResponse")>  _
        Function CRM_PopulateGridTasks(ByVal FirmaID As String, ByVal Partner_PraznoSveMoje As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_PopulateGridTasks", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_PopulateGridTasksResponse")>  _
        Function BeginCRM_PopulateGridTasks(ByVal FirmaID As String, ByVal Partner_PraznoSveMoje As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_PopulateGridTasks(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Tip is a Short here and Jezik a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_GetVrstaDS", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_GetVrstaDSResponse")>  _
        Function CRM_GetVrstaDS(ByVal FirmaID As String, ByVal Tip As Short, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_GetVrstaDS", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_GetVrstaDSResponse")>  _
        Function BeginCRM_GetVrstaDS(ByVal FirmaID As String, ByVal Tip As Short, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_GetVrstaDS(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ID is an Integer and UserID a String. Odgovor plays the ByRef role that sMessage plays
        ''' elsewhere, and since the element name follows the parameter name, the server must use
        ''' Odgovor too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_LoadFields", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_LoadFieldsResponse")>  _
        Function CRM_LoadFields(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_LoadFields", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_LoadFieldsResponse")>  _
        Function BeginCRM_LoadFields(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_LoadFields(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Identical signature to CRM_LoadFields, down to the ByRef Odgovor; only the Action tells
        ''' the server which routine to run.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_LoadFields2", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_LoadFields2Response")>  _
        Function CRM_LoadFields2(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_LoadFields2", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_LoadFields2Response")>  _
        Function BeginCRM_LoadFields2(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_LoadFields2(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' isNew, DS and then Tip As Integer go out; the Integer result and sMessage come back
        ''' together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_SnimiTask", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_SnimiTaskResponse")>  _
        Function CRM_SnimiTask(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal Tip As Integer, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_SnimiTask", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_SnimiTaskResponse")>  _
        Function BeginCRM_SnimiTask(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal Tip As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_SnimiTask(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Sends three scalars, CRM_ID, CRM_STATUS and CRM_ODGOVOR, and no DataSet, so this call
        ''' needs no row set serialized; it returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_SnimiTask2", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_SnimiTask2Response")>  _
        Function CRM_SnimiTask2(ByVal FirmaID As String, ByVal CRM_ID As Integer, ByVal CRM_STATUS As Integer, ByVal CRM_ODGOVOR As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_SnimiTask2", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_SnimiTask2Response")>  _
        Function BeginCRM_SnimiTask2(ByVal FirmaID As String, ByVal CRM_ID As Integer, ByVal CRM_STATUS As Integer, ByVal CRM_ODGOVOR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_SnimiTask2(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a DataSet for one Integer ID together with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_TaskGetRow", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_TaskGetRowResponse")>  _
        Function CRM_TaskGetRow(ByVal FirmaID As String, ByVal ID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_TaskGetRow", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_TaskGetRowResponse")>  _
        Function BeginCRM_TaskGetRow(ByVal FirmaID As String, ByVal ID As Integer, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_TaskGetRow(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A Sub that is not one-way: the client still waits for an empty reply, so server faults
        ''' arrive as exceptions from this call, and from End in the async form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_BrisiTask", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_BrisiTaskResponse")>  _
        Sub CRM_BrisiTask(ByVal FirmaID As String, ByVal ID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_BrisiTask", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_BrisiTaskResponse")>  _
        Function BeginCRM_BrisiTask(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Although End is a Sub, it still throws any fault carried by the reply.
        ''' </summary>
        Sub EndCRM_BrisiTask(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' VrstaID and TipID are Integers, and Naziv and Naziv2 Strings; the Integer result comes
        ''' back with no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_Vrste_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Vrste_SnimiResponse")>  _
        Function CRM_Vrste_Snimi(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal TipID As Integer, ByVal Naziv As String, ByVal Naziv2 As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_Vrste_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Vrste_SnimiResponse")>  _
        Function BeginCRM_Vrste_Snimi(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal TipID As Integer, ByVal Naziv As String, ByVal Naziv2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_Vrste_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Also a Sub with a reply, so the blocking call returns only after the server has
        ''' answered, and exceptions do reach the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_Vrste_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Vrste_BrisiResponse")>  _
        Sub CRM_Vrste_Brisi(ByVal FirmaID As String, ByVal VrstaID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_Vrste_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Vrste_BrisiResponse")>  _
        Function BeginCRM_Vrste_Brisi(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndCRM_Vrste_Brisi(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same parameters as Virmani_KreiranjeIzPlata except that JibObrJed is absent, so a call
        ''' copied from that operation with JibObrJed left in fails to compile with too many
        ''' arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzVolontera", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzVolonteraResponse")>  _
        Function Virmani_KreiranjeIzVolontera(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzVolontera", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_KreiranjeIzVolonteraResponse")>  _
        Function BeginVirmani_KreiranjeIzVolontera(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_KreiranjeIzVolontera(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Sends Partner and Centrala as Strings and waits for an empty reply. No value comes back,
        ''' so success is known only by the absence of an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_Kontakti_ZaduziRazduzi", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Kontakti_ZaduziRazduziResponse")>  _
        Sub CRM_Kontakti_ZaduziRazduzi(ByVal FirmaID As String, ByVal Partner As String, ByVal Centrala As String)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_Kontakti_ZaduziRazduzi", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Kontakti_ZaduziRazduziResponse")>  _
        Function BeginCRM_Kontakti_ZaduziRazduzi(ByVal FirmaID As String, ByVal Partner As String, ByVal Centrala As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndCRM_Kontakti_ZaduziRazduzi(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' OdDat and DoDat travel as two xs:dateTime values. IncludeGK is a Short rather than a
        ''' Boolean, NizUsers is one String, and sMessage returns ByRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRMBA_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudAlati/CRMBA_PopulateGRIDResponse")>  _
        Function CRMBA_PopulateGRID(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizUsers As String, ByVal Jezik As String, ByVal IncludeGK As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRMBA_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudAlati/CRMBA_PopulateGRIDResponse")>  _
        Function BeginCRMBA_PopulateGRID(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizUsers As String, ByVal Jezik As String, ByVal IncludeGK As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRMBA_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Skladiste is a Short here, while ROK_UpdateCjenovnik takes SKladiste As Integer. Godina
        ''' and Mjesec are Integers and Jezik a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ROK_PopulateFAZ", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateFAZResponse")>  _
        Function ROK_PopulateFAZ(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ROK_PopulateFAZ", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateFAZResponse")>  _
        Function BeginROK_PopulateFAZ(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndROK_PopulateFAZ(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FAZID is an Integer here, while the FakturePredracuni operations take FazID As String,
        ''' so a value moving between them needs explicit conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ROK_PopulateSTA", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateSTAResponse")>  _
        Function ROK_PopulateSTA(ByVal FirmaID As String, ByVal FAZID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ROK_PopulateSTA", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateSTAResponse")>  _
        Function BeginROK_PopulateSTA(ByVal FirmaID As String, ByVal FAZID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndROK_PopulateSTA(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sifra is a String and tip a Short with a lower-case name. Since parameter names are
        ''' element names and XML names are case sensitive, tip and Tip are different elements on
        ''' the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ROK_PopulateROKSingle", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateROKSingleResponse")>  _
        Function ROK_PopulateROKSingle(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal tip As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ROK_PopulateROKSingle", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateROKSingleResponse")>  _
        Function BeginROK_PopulateROKSingle(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndROK_PopulateROKSingle(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ROK travels as a String here, while ROK_UpdateCjenovnik takes Rok As Date, so text sent
        ''' here is not checked as a date on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ROK_Update", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_UpdateResponse")>  _
        Function ROK_Update(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ROK As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ROK_Update", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_UpdateResponse")>  _
        Function BeginROK_Update(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ROK As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndROK_Update(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes Sifra and tip like ROK_PopulateROKSingle, plus Godina as an Integer and Jezik.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ROK_PopulateROKKRetanje", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateROKKRetanjeResponse")>  _
        Function ROK_PopulateROKKRetanje(ByVal FirmaID As String, ByVal Sifra As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal tip As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ROK_PopulateROKKRetanje", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_PopulateROKKRetanjeResponse")>  _
        Function BeginROK_PopulateROKKRetanje(ByVal FirmaID As String, ByVal Sifra As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndROK_PopulateROKKRetanje(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Rok is a Date and SKladiste an Integer. A Date cannot be Nothing, so Rok always carries
        ''' some value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ROK_UpdateCjenovnik", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_UpdateCjenovnikResponse")>  _
        Function ROK_UpdateCjenovnik(ByVal FirmaID As String, ByVal SKladiste As Integer, ByVal Sifra As String, ByVal Rok As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ROK_UpdateCjenovnik", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_UpdateCjenovnikResponse")>  _
        Function BeginROK_UpdateCjenovnik(ByVal FirmaID As String, ByVal SKladiste As Integer, ByVal Sifra As String, ByVal Rok As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndROK_UpdateCjenovnik(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' UgovorID is an Integer, and a DataSet comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Ugovori_GetZagData", ReplyAction:="http://tempuri.org/ICloudAlati/Ugovori_GetZagDataResponse")>  _
        Function Ugovori_GetZagData(ByVal FirmaID As String, ByVal UgovorID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Ugovori_GetZagData", ReplyAction:="http://tempuri.org/ICloudAlati/Ugovori_GetZagDataResponse")>  _
        Function BeginUgovori_GetZagData(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovori_GetZagData(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FazID is a String here; ROK_PopulateSTA takes the Integer FAZID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulateFakture", ReplyAction:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulateFaktureResponse")>  _
        Function FakturePredracuni_PopulateFakture(ByVal FirmaID As String, ByVal FazID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulateFakture", ReplyAction:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulateFaktureResponse")>  _
        Function BeginFakturePredracuni_PopulateFakture(ByVal FirmaID As String, ByVal FazID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakturePredracuni_PopulateFakture(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as FakturePredracuni_PopulateFakture; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulatePredracuni", ReplyAction:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulatePredracuniResponse")>  _
        Function FakturePredracuni_PopulatePredracuni(ByVal FirmaID As String, ByVal FazID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulatePredracuni", ReplyAction:="http://tempuri.org/ICloudAlati/FakturePredracuni_PopulatePredracuniResponse")>  _
        Function BeginFakturePredracuni_PopulatePredracuni(ByVal FirmaID As String, ByVal FazID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakturePredracuni_PopulatePredracuni(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' UserID is a System.Guid, and the String result comes back with no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/EMI_GetUserObrJed", ReplyAction:="http://tempuri.org/ICloudAlati/EMI_GetUserObrJedResponse")>  _
        Function EMI_GetUserObrJed(ByVal FirmaID As String, ByVal UserID As System.Guid) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/EMI_GetUserObrJed", ReplyAction:="http://tempuri.org/ICloudAlati/EMI_GetUserObrJedResponse")>  _
        Function BeginEMI_GetUserObrJed(ByVal FirmaID As String, ByVal UserID As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEMI_GetUserObrJed(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' IzRoka, uRok, OdBroj and DoBroj are Strings, while OdDatuma and DoDatuma are Dates.
        ''' iCount is ByRef, so its value after the call comes from the reply and replaces whatever
        ''' the caller set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/PromjeniRok", ReplyAction:="http://tempuri.org/ICloudAlati/PromjeniRokResponse")>  _
        Function PromjeniRok(ByVal FirmaID As String, ByVal Sifra As String, ByVal IzRoka As String, ByVal uRok As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdBroj As String, ByVal DoBroj As String, ByRef iCount As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/PromjeniRok", ReplyAction:="http://tempuri.org/ICloudAlati/PromjeniRokResponse")>  _
        Function BeginPromjeniRok(ByVal FirmaID As String, ByVal Sifra As String, ByVal IzRoka As String, ByVal uRok As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdBroj As String, ByVal DoBroj As String, ByRef iCount As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End delivers iCount through ByRef ahead of the IAsyncResult, which WCF requires to be
        ''' last.
        ''' </summary>
        Function EndPromjeniRok(ByRef iCount As Integer, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Two DataSets travel in one request, DS and DSNP, so the message size is their sum plus
        ''' both schemas; SkladID is an Integer. FriedlyPoruka is ByRef, and its spelling is the
        ''' element name, so it must match the server exactly. The blocking call is bounded by the
        ''' channel's operation timeout and throws TimeoutException if the reply is late, even if
        ''' the server later completes the work.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/QUAREMEX_Procesiraj", ReplyAction:="http://tempuri.org/ICloudAlati/QUAREMEX_ProcesirajResponse")>  _
        Function QUAREMEX_Procesiraj(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal DSNP As System.Data.DataSet, ByRef FriedlyPoruka As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/QUAREMEX_Procesiraj", ReplyAction:="http://tempuri.org/ICloudAlati/QUAREMEX_ProcesirajResponse")>  _
        Function BeginQUAREMEX_Procesiraj(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal DSNP As System.Data.DataSet, ByRef FriedlyPoruka As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndQUAREMEX_Procesiraj(ByRef FriedlyPoruka As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' As in QUAREMEX_Procesiraj, ExcelFileName sends only a name, and the rows travel in DS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ZENDELOR_Procesiraj", ReplyAction:="http://tempuri.org/ICloudAlati/ZENDELOR_ProcesirajResponse")>  _
        Function ZENDELOR_Procesiraj(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByRef FriedlyPoruka As String) As String
        
        ''' <summary>
        ''' Same as the earlier _Procesiraj operation minus SkladID and the second DataSet;
        ''' FriedlyPoruka again comes back through End rather than through Begin's variable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ZENDELOR_Procesiraj", ReplyAction:="http://tempuri.org/ICloudAlati/ZENDELOR_ProcesirajResponse")>  _
        Function BeginZENDELOR_Procesiraj(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByRef FriedlyPoruka As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZENDELOR_Procesiraj(ByRef FriedlyPoruka As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Datum is a single Date and Jezik a String; a DataSet comes back without a message
        ''' parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/ROK_DnevnaKontrola", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_DnevnaKontrolaResponse")>  _
        Function ROK_DnevnaKontrola(ByVal FirmaID As String, ByVal Datum As Date, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/ROK_DnevnaKontrola", ReplyAction:="http://tempuri.org/ICloudAlati/ROK_DnevnaKontrolaResponse")>  _
        Function BeginROK_DnevnaKontrola(ByVal FirmaID As String, ByVal Datum As Date, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndROK_DnevnaKontrola(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Datum and NizVirmana, a single String whose layout the server defines, go out; the
        ''' String result is the only answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_UpdateDatum", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_UpdateDatumResponse")>  _
        Function Virmani_UpdateDatum(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizVirmana As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_UpdateDatum", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_UpdateDatumResponse")>  _
        Function BeginVirmani_UpdateDatum(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizVirmana As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_UpdateDatum(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same shape as Virmani_UpdateDatum, with a String Racun in place of the Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_UpdateRacun", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_UpdateRacunResponse")>  _
        Function Virmani_UpdateRacun(ByVal FirmaID As String, ByVal Racun As String, ByVal NizVirmana As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_UpdateRacun", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_UpdateRacunResponse")>  _
        Function BeginVirmani_UpdateRacun(ByVal FirmaID As String, ByVal Racun As String, ByVal NizVirmana As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_UpdateRacun(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' FirmaID alone brings back a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/UT_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/UT_PopulateGridResponse")>  _
        Function UT_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/UT_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudAlati/UT_PopulateGridResponse")>  _
        Function BeginUT_PopulateGrid(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUT_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID is an Integer, and a DataSet comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/UT_LoadFields", ReplyAction:="http://tempuri.org/ICloudAlati/UT_LoadFieldsResponse")>  _
        Function UT_LoadFields(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/UT_LoadFields", ReplyAction:="http://tempuri.org/ICloudAlati/UT_LoadFieldsResponse")>  _
        Function BeginUT_LoadFields(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUT_LoadFields(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID as Integer in, String out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/UT_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/UT_BrisiResponse")>  _
        Function UT_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/UT_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/UT_BrisiResponse")>  _
        Function BeginUT_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUT_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Bajtovi is a Byte() sent in the request, so its base64 form counts against the server's
        ''' receive quotas rather than the client's. Tip and Secure are Integers, and the Integer
        ''' result returns with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/UT_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/UT_SnimiResponse")>  _
        Function UT_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ZagID As Integer, ByVal Tip As Integer, ByVal Naziv As String, ByVal Secure As Integer, ByVal Bajtovi() As Byte, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/UT_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/UT_SnimiResponse")>  _
        Function BeginUT_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ZagID As Integer, ByVal Tip As Integer, ByVal Naziv As String, ByVal Secure As Integer, ByVal Bajtovi() As Byte, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End returns the Integer and writes sMessage from the same reply.
        ''' </summary>
        Function EndUT_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Zags is a single String and Tip an Integer; a DataSet and sMessage come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/UT_Print", ReplyAction:="http://tempuri.org/ICloudAlati/UT_PrintResponse")>  _
        Function UT_Print(ByVal FirmaID As String, ByVal Tip As Integer, ByVal Zags As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/UT_Print", ReplyAction:="http://tempuri.org/ICloudAlati/UT_PrintResponse")>  _
        Function BeginUT_Print(ByVal FirmaID As String, ByVal Tip As Integer, ByVal Zags As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUT_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Tip is an Integer, and a DataSet comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/UT_PopulateMedju", ReplyAction:="http://tempuri.org/ICloudAlati/UT_PopulateMedjuResponse")>  _
        Function UT_PopulateMedju(ByVal FirmaID As String, ByVal Tip As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/UT_PopulateMedju", ReplyAction:="http://tempuri.org/ICloudAlati/UT_PopulateMedjuResponse")>  _
        Function BeginUT_PopulateMedju(ByVal FirmaID As String, ByVal Tip As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUT_PopulateMedju(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID in, with a DataSet and sMessage out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRIDResponse")>  _
        Function Fiskalizacija_PopulateGRID(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRID", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRIDResponse")>  _
        Function BeginFiskalizacija_PopulateGRID(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer ID in, String out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_BrisiResponse")>  _
        Function Fiskalizacija_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_Brisi", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_BrisiResponse")>  _
        Function BeginFiskalizacija_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DatumFis, DatumDef and ServisDatum cannot be left empty because Date is a value type:
        ''' Nothing becomes DateTime.MinValue, so a call with no date at hand still sends one for
        ''' each. The other inputs are Strings besides the Integer ID, and the Integer result comes
        ''' back with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_SnimiResponse")>  _
        Function Fiskalizacija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal IBFU As String, ByVal Mjesto As String, ByVal Ugovor As String, ByVal DatumFis As Date, ByVal DatumDef As Date, ByVal Status As String, ByVal Napomena As String, ByVal RBRP As String, ByVal ServisNapomena As String, ByVal ServisDatum As Date, ByVal Prioritet As String, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_Snimi", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_SnimiResponse")>  _
        Function BeginFiskalizacija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal IBFU As String, ByVal Mjesto As String, ByVal Ugovor As String, ByVal DatumFis As Date, ByVal DatumDef As Date, ByVal Status As String, ByVal Napomena As String, ByVal RBRP As String, ByVal ServisNapomena As String, ByVal ServisDatum As Date, ByVal Prioritet As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The Integer result and sMessage both come from the reply, so End is the only place to
        ''' read them in the async form.
        ''' </summary>
        Function EndFiskalizacija_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' IBFU and Partner are Strings, and a DataSet comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRID_Tehnicki", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRID_TehnickiResponse")>  _
        Function Fiskalizacija_PopulateGRID_Tehnicki(ByVal FirmaID As String, ByVal IBFU As String, ByVal Partner As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRID_Tehnicki", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateGRID_TehnickiResponse")>  _
        Function BeginFiskalizacija_PopulateGRID_Tehnicki(ByVal FirmaID As String, ByVal IBFU As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_PopulateGRID_Tehnicki(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Status_prazno_svi is a single String, and sMessage returns ByRef with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_BrojUredjaja", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_BrojUredjajaResponse")>  _
        Function Fiskalizacija_BrojUredjaja(ByVal FirmaID As String, ByVal Status_prazno_svi As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_BrojUredjaja", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_BrojUredjajaResponse")>  _
        Function BeginFiskalizacija_BrojUredjaja(ByVal FirmaID As String, ByVal Status_prazno_svi As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_BrojUredjaja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Only FirmaID goes out; the String result and sMessage come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_NextUgovor", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_NextUgovorResponse")>  _
        Function Fiskalizacija_NextUgovor(ByVal FirmaID As String, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_NextUgovor", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_NextUgovorResponse")>  _
        Function BeginFiskalizacija_NextUgovor(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_NextUgovor(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isAktivni is a Boolean sent as xs:boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_Broj_Uredjaja_po_Tipu", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_Broj_Uredjaja_po_TipuResponse")>  _
        Function Fiskalizacija_Broj_Uredjaja_po_Tipu(ByVal FirmaID As String, ByVal isAktivni As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_Broj_Uredjaja_po_Tipu", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_Broj_Uredjaja_po_TipuResponse")>  _
        Function BeginFiskalizacija_Broj_Uredjaja_po_Tipu(ByVal FirmaID As String, ByVal isAktivni As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_Broj_Uredjaja_po_Tipu(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer ID in, with a DataSet and sMessage out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateCurrentRow", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateCurrentRowResponse")>  _
        Function Fiskalizacija_PopulateCurrentRow(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateCurrentRow", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_PopulateCurrentRowResponse")>  _
        Function BeginFiskalizacija_PopulateCurrentRow(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_PopulateCurrentRow(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as SS_INV_XMLExport, but the result is a DataSet instead of a Byte(), so the
        ''' caller receives tables rather than a file's bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/SS_INV_XLSExport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XLSExportResponse")>  _
        Function SS_INV_XLSExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/SS_INV_XLSExport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XLSExportResponse")>  _
        Function BeginSS_INV_XLSExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSS_INV_XLSExport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as SS_INV_XMLImport; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/SS_INV_XLSImport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XLSImportResponse")>  _
        Function SS_INV_XLSImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/SS_INV_XLSImport", ReplyAction:="http://tempuri.org/ICloudAlati/SS_INV_XLSImportResponse")>  _
        Function BeginSS_INV_XLSImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSS_INV_XLSImport(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Godina and Mjesec are Integers sent as-is, with no range enforced by the contract; a
        ''' DataSet and sMessage come back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/NOKIA_Payroll", ReplyAction:="http://tempuri.org/ICloudAlati/NOKIA_PayrollResponse")>  _
        Function NOKIA_Payroll(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/NOKIA_Payroll", ReplyAction:="http://tempuri.org/ICloudAlati/NOKIA_PayrollResponse")>  _
        Function BeginNOKIA_Payroll(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndNOKIA_Payroll(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A single Date goes out with FirmaID; its Kind affects how it is written, as for the
        ''' other Date parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_PopulateDG", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_PopulateDGResponse")>  _
        Function Servis_Avansne_Fakture_PopulateDG(ByVal FirmaID As String, ByVal Datum As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_PopulateDG", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_PopulateDGResponse")>  _
        Function BeginServis_Avansne_Fakture_PopulateDG(ByVal FirmaID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Avansne_Fakture_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' NacinPlacanja is a Short and the last input a Boolean, while NizPartnera is one String;
        ''' the String result is the only answer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Kreiraj_FU", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Kreiraj_FUResponse")>  _
        Function Servis_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizPartnera As String, ByVal NacinPlacanja As Short, ByVal isFibula As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Kreiraj_FU", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Kreiraj_FUResponse")>  _
        Function BeginServis_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizPartnera As String, ByVal NacinPlacanja As Short, ByVal isFibula As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Avansne_Fakture_Kreiraj_FU(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' VN and DatNalog share names with FU_Knjizi's parameters, while NALOG differs in case
        ''' from its Nalog. Since element names are case sensitive, each spelling must match its own
        ''' server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/KontrolaGKRM_GK", ReplyAction:="http://tempuri.org/ICloudAlati/KontrolaGKRM_GKResponse")>  _
        Function KontrolaGKRM_GK(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/KontrolaGKRM_GK", ReplyAction:="http://tempuri.org/ICloudAlati/KontrolaGKRM_GKResponse")>  _
        Function BeginKontrolaGKRM_GK(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKontrolaGKRM_GK(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same inputs as KontrolaGKRM_GK plus Jezik.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/KontrolaGKRM_RM", ReplyAction:="http://tempuri.org/ICloudAlati/KontrolaGKRM_RMResponse")>  _
        Function KontrolaGKRM_RM(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/KontrolaGKRM_RM", ReplyAction:="http://tempuri.org/ICloudAlati/KontrolaGKRM_RMResponse")>  _
        Function BeginKontrolaGKRM_RM(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKontrolaGKRM_RM(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Sifra, Jezik and a ByRef sMessage go out, and a DataSet comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/CRM_Partner_Journal", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Partner_JournalResponse")>  _
        Function CRM_Partner_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/CRM_Partner_Journal", ReplyAction:="http://tempuri.org/ICloudAlati/CRM_Partner_JournalResponse")>  _
        Function BeginCRM_Partner_Journal(ByVal FirmaID As String, ByVal Sifra As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCRM_Partner_Journal(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID alone, DataSet out. The operation name appears verbatim in the Action, so it
        ''' must stay letter for letter as the server has it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Strono_Avansne_Fakture_PopulateDG", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Strono_Avansne_Fakture_PopulateDGResponse")>  _
        Function Servis_Strono_Avansne_Fakture_PopulateDG(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Strono_Avansne_Fakture_PopulateDG", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Strono_Avansne_Fakture_PopulateDGResponse")>  _
        Function BeginServis_Strono_Avansne_Fakture_PopulateDG(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Strono_Avansne_Fakture_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Datum and NizZagsova, a single String, go out, and a String comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Storno_Avansne_Fakture_Kreiraj_FU", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Storno_Avansne_Fakture_Kreiraj_FUResponse")>  _
        Function Servis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizZagsova As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Storno_Avansne_Fakture_Kreiraj_FU", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Storno_Avansne_Fakture_Kreiraj_FUResponse")>  _
        Function BeginServis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizZagsova As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Storno_Avansne_Fakture_Kreiraj_FU(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Only the _1 variant among the three Povezivanje_ reads takes a parameter beyond FirmaID,
        ''' the Integer OtacID; all three return DataSets.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_0", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_0Response")>  _
        Function Servis_Avansne_Fakture_Povezivanje_0(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_0", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_0Response")>  _
        Function BeginServis_Avansne_Fakture_Povezivanje_0(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Avansne_Fakture_Povezivanje_0(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' OtacID is an Integer, the same name used by _Oslobodi and _Povezi below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_1", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_1Response")>  _
        Function Servis_Avansne_Fakture_Povezivanje_1(ByVal FirmaID As String, ByVal OtacID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_1", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_1Response")>  _
        Function BeginServis_Avansne_Fakture_Povezivanje_1(ByVal FirmaID As String, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Avansne_Fakture_Povezivanje_1(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_2", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_2Response")>  _
        Function Servis_Avansne_Fakture_Povezivanje_2(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_2", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_2Response")>  _
        Function BeginServis_Avansne_Fakture_Povezivanje_2(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Avansne_Fakture_Povezivanje_2(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID and OtacID are both Integers, so swapping them compiles; named arguments guard the
        ''' order. A String comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_Oslobodi", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_OslobodiResponse")>  _
        Function Servis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_Oslobodi", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_OslobodiResponse")>  _
        Function BeginServis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Avansne_Fakture_Povezivanje_Oslobodi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as _Oslobodi; only the Action differs, so the two are easy to confuse
        ''' when wiring call sites.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_Povezi", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_PoveziResponse")>  _
        Function Servis_Avansne_Fakture_Povezivanje_Povezi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_Povezi", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Avansne_Fakture_Povezivanje_PoveziResponse")>  _
        Function BeginServis_Avansne_Fakture_Povezivanje_Povezi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Avansne_Fakture_Povezivanje_Povezi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' A DataSet goes in and a String comes back, with no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Servis_Import_FileMaker", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Import_FileMakerResponse")>  _
        Function Servis_Import_FileMaker(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Servis_Import_FileMaker", ReplyAction:="http://tempuri.org/ICloudAlati/Servis_Import_FileMakerResponse")>  _
        Function BeginServis_Import_FileMaker(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndServis_Import_FileMaker(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' FIS_ID is an Integer, and the DataSet comes back with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fisk_PreuzimanjeNaServis_Report", ReplyAction:="http://tempuri.org/ICloudAlati/Fisk_PreuzimanjeNaServis_ReportResponse")>  _
        Function Fisk_PreuzimanjeNaServis_Report(ByVal FirmaID As String, ByVal FIS_ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fisk_PreuzimanjeNaServis_Report", ReplyAction:="http://tempuri.org/ICloudAlati/Fisk_PreuzimanjeNaServis_ReportResponse")>  _
        Function BeginFisk_PreuzimanjeNaServis_Report(ByVal FirmaID As String, ByVal FIS_ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFisk_PreuzimanjeNaServis_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Vrsta is an Integer here, while CallCentar_Snimi takes Vrsta as a String; bytes come
        ''' back with sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Virmani_Export_ISO_XML", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Export_ISO_XMLResponse")>  _
        Function Virmani_Export_ISO_XML(ByVal FirmaID As String, ByVal Vrsta As Integer, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Virmani_Export_ISO_XML", ReplyAction:="http://tempuri.org/ICloudAlati/Virmani_Export_ISO_XMLResponse")>  _
        Function BeginVirmani_Export_ISO_XML(ByVal FirmaID As String, ByVal Vrsta As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVirmani_Export_ISO_XML(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Integer ID in, with a DataSet and sMessage out, using the same ID parameter name as the
        ''' other Fiskalizacija_ operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_GetHistorija", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_GetHistorijaResponse")>  _
        Function Fiskalizacija_GetHistorija(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudAlati/Fiskalizacija_GetHistorija", ReplyAction:="http://tempuri.org/ICloudAlati/Fiskalizacija_GetHistorijaResponse")>  _
        Function BeginFiskalizacija_GetHistorija(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFiskalizacija_GetHistorija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
    End Interface
    
End Namespace
