' Declares the client-side WCF service contract for a remote service. Each operation appears once
' as a blocking method and once as a Begin/End pair carrying the same Action, so a caller can use
' either form and reach the same server routine. Arguments go out as plain values, Strings and
' DataSets. Results come back as the return value (a DataSet, Byte array, String, Integer or
' Boolean, or nothing for the Subs) plus any ByRef parameters, which travel in both directions.
' The first parameter of every operation is a String, FirmaID, or Firma in ImportXML,
' ImportXML_Tring and ImportXLS_Dodaci. With Option Strict On, a caller has to write out narrowing
' conversions into the many Short and Byte parameters, for example CShort(year), and that call
' throws OverflowException above 32767.
Option Strict On
Option Explicit On

Imports System

Namespace SolreRel
    
    ''' <summary>
    ''' GeneratedCodeAttribute lets analysis tools treat the interface as tool-produced.
    ''' ServiceContractAttribute sets no Namespace, so the default tempuri namespace applies, and
    ''' every Action below is that namespace plus "ISolreRel/" plus the operation name, with
    ''' "Response" appended for the ReplyAction. The client endpoint's contract setting in
    ''' configuration must match the ConfigurationName string exactly, "SolreRel.ISolreRel", or the
    ''' channel factory cannot find its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="SolreRel.ISolreRel")>  _
    Public Interface ISolreRel
        
        ''' <summary>
        ''' Returns raw bytes produced by the server. The contract fixes only the type, not the
        ''' content format. Elektronski_EPP, Elektronski_EPP2 and Elektronski_EPP_XML take exactly
        ''' the same four parameters and return Byte() too. The Action string alone decides which
        ''' server routine runs, so a copied call that keeps the wrong Action compiles and silently
        ''' returns the other routine's output.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Elektronski_EPP_XML_ObrJed", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPP_XML_ObrJedResponse")>  _
        Function Elektronski_EPP_XML_ObrJed(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' AsyncPattern:=true tells WCF to treat this method and EndElektronski_EPP_XML_ObrJed as
        ''' one asynchronous operation with the same Action as the blocking method. The ByRef
        ''' sMessage given here is only sent in the request, because the reply has not arrived when
        ''' Begin returns. The reply's sMessage reaches the caller solely through the End method's
        ''' ByRef argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Elektronski_EPP_XML_ObrJed", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPP_XML_ObrJedResponse")>  _
        Function BeginElektronski_EPP_XML_ObrJed(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The End method carries no attribute; WCF pairs it with its Begin by name. Its ByRef
        ''' parameters must appear in the same order as in Begin, with the IAsyncResult last.
        ''' Calling it blocks until the reply arrives, it must be called once with the object Begin
        ''' returned, and any fault the server sends is raised here rather than in Begin.
        ''' </summary>
        Function EndElektronski_EPP_XML_ObrJed(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Sends only the identifier and the ByRef message and gets back a DataSet.
        ''' DodaciSifrarnik_PopulateGrid and KreditiSIfrarnik_PopulateGrid have the same shape, so
        ''' the Action is the only thing telling the server which list to fill. Whatever the server
        ''' writes into sMessage overwrites the caller's variable when the call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_PopulateGridResponse")>  _
        Function OsnoviceSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The callback passed here runs when the reply arrives, possibly on a different thread
        ''' from the caller. It usually calls EndOsnoviceSifrarnik_PopulateGrid with the
        ''' IAsyncResult it receives. asyncState comes back unchanged as IAsyncResult.AsyncState, so
        ''' a caller can use it to carry its own context.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_PopulateGridResponse")>  _
        Function BeginOsnoviceSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndOsnoviceSifrarnik_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Unlike the neighbouring grid operations there is no ByRef message parameter. The only
        ''' ways a problem can reach the caller are an empty or partial DataSet, or a fault that WCF
        ''' raises as an exception from this call or from its End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/OsnoviceDodaciSifrarnik_PopulateLookup", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceDodaciSifrarnik_PopulateLookupResponse")>  _
        Function OsnoviceDodaciSifrarnik_PopulateLookup(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes just the identifier plus the callback and state. The asynchronous form adds
        ''' nothing to the request beyond what the blocking form sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/OsnoviceDodaciSifrarnik_PopulateLookup", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceDodaciSifrarnik_PopulateLookupResponse")>  _
        Function BeginOsnoviceDodaciSifrarnik_PopulateLookup(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Has only the IAsyncResult parameter because the blocking operation has no ByRef
        ''' parameters to return.
        ''' </summary>
        Function EndOsnoviceDodaciSifrarnik_PopulateLookup(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The DataSet is serialized with its schema into the request. Every table and row in it
        ''' travels over the wire, so larger DataSets give larger messages. Whether it inserts or
        ''' updates is left to the server through isNew. DodaciSifrarnik_Snimi,
        ''' KreditiSifrarnik_Snimi and UgovoriOD_Snimi share this exact parameter list and Integer
        ''' result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_SnimiResponse")>  _
        Function OsnoviceSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Because xDS is passed ByVal, the server's changes to the rows never flow back into the
        ''' caller's DataSet. Only the Integer result and sMessage return, and both are read through
        ''' EndOsnoviceSifrarnik_Snimi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_SnimiResponse")>  _
        Function BeginOsnoviceSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndOsnoviceSifrarnik_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Returns a String instead of filling a ByRef message. The same holds for
        ''' DodaciSifrarnik_Brisi and KreditiSifrarnik_Brisi, whose signatures are identical, so a
        ''' caller has to read the returned String to learn the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_BrisiResponse")>  _
        Function OsnoviceSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/OsnoviceSifrarnik_BrisiResponse")>  _
        Function BeginOsnoviceSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndOsnoviceSifrarnik_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same shape as OsnoviceSifrarnik_PopulateGrid; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DodaciSifrarnik_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/DodaciSifrarnik_PopulateGridResponse")>  _
        Function DodaciSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DodaciSifrarnik_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/DodaciSifrarnik_PopulateGridResponse")>  _
        Function BeginDodaciSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodaciSifrarnik_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameter list and Integer result as OsnoviceSifrarnik_Snimi. Passing isNew
        ''' positionally means swapping it with another Boolean expression still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DodaciSifrarnik_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/DodaciSifrarnik_SnimiResponse")>  _
        Function DodaciSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DodaciSifrarnik_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/DodaciSifrarnik_SnimiResponse")>  _
        Function BeginDodaciSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodaciSifrarnik_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' One Integer key per call. Removing several records means several round trips, each with
        ''' its own String result to check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DodaciSifrarnik_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/DodaciSifrarnik_BrisiResponse")>  _
        Function DodaciSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DodaciSifrarnik_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/DodaciSifrarnik_BrisiResponse")>  _
        Function BeginDodaciSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodaciSifrarnik_Brisi(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KreditiSIfrarnik_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSIfrarnik_PopulateGridResponse")>  _
        Function KreditiSIfrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KreditiSIfrarnik_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSIfrarnik_PopulateGridResponse")>  _
        Function BeginKreditiSIfrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKreditiSIfrarnik_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Carries a whole DataSet plus a Short selector, Nacin. The selector has no range check on
        ''' this side, so a value the server does not expect is sent as-is. The result is a String,
        ''' and there is no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KreditiSifrarnik_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSifrarnik_ImportExcel_NoviResponse")>  _
        Function KreditiSifrarnik_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KreditiSifrarnik_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSifrarnik_ImportExcel_NoviResponse")>  _
        Function BeginKreditiSifrarnik_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKreditiSifrarnik_ImportExcel_Novi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same shape as the other code-list Snimi operations, but it uses the "Sifrarnik" spelling
        ''' with a lower-case i, unlike KreditiSIfrarnik_PopulateGrid. Each name has to stay as
        ''' written for its own wire name to match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KreditiSifrarnik_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSifrarnik_SnimiResponse")>  _
        Function KreditiSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KreditiSifrarnik_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSifrarnik_SnimiResponse")>  _
        Function BeginKreditiSifrarnik_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKreditiSifrarnik_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Same signature as OsnoviceSifrarnik_Brisi. The integer key is sent as-is, so a zero or
        ''' unknown key is decided on the server, and its answer arrives in the returned String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KreditiSifrarnik_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSifrarnik_BrisiResponse")>  _
        Function KreditiSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KreditiSifrarnik_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/KreditiSifrarnik_BrisiResponse")>  _
        Function BeginKreditiSifrarnik_Brisi(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKreditiSifrarnik_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Filter is a Short, so a caller holding an Integer must convert it explicitly under
        ''' Option Strict. Values the server does not recognise are not rejected on this side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PopulateGridZag", ReplyAction:="http://tempuri.org/ISolreRel/PopulateGridZagResponse")>  _
        Function PopulateGridZag(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PopulateGridZag", ReplyAction:="http://tempuri.org/ISolreRel/PopulateGridZagResponse")>  _
        Function BeginPopulateGridZag(ByVal FirmaID As String, ByVal Filter As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridZag(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes one Integer key and returns a DataSet. LoadZag, LoadSta, Posto_PopulateGRID and
        ''' Invalidi_EP2 share the (String, Integer, ByRef String) shape, so mixing up which key is
        ''' passed to which operation is not caught by the compiler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PopulateGridSta", ReplyAction:="http://tempuri.org/ISolreRel/PopulateGridStaResponse")>  _
        Function PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PopulateGridSta", ReplyAction:="http://tempuri.org/ISolreRel/PopulateGridStaResponse")>  _
        Function BeginPopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridSta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Entitet is a Short here but an Integer in several report operations such as
        ''' ZbirnaKesa_Izvjestaj. A value kept as Integer by the caller needs CShort before this
        ''' call and can overflow above 32767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PopulateGridRadnikaZaVracanje", ReplyAction:="http://tempuri.org/ISolreRel/PopulateGridRadnikaZaVracanjeResponse")>  _
        Function PopulateGridRadnikaZaVracanje(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Entitet As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PopulateGridRadnikaZaVracanje", ReplyAction:="http://tempuri.org/ISolreRel/PopulateGridRadnikaZaVracanjeResponse")>  _
        Function BeginPopulateGridRadnikaZaVracanje(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Entitet As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridRadnikaZaVracanje(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Loads by a single Integer key with a ByRef message. LoadSta has the same shape, so
        ''' mixing up the two keys still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/LoadZag", ReplyAction:="http://tempuri.org/ISolreRel/LoadZagResponse")>  _
        Function LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/LoadZag", ReplyAction:="http://tempuri.org/ISolreRel/LoadZagResponse")>  _
        Function BeginLoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLoadZag(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' StaID is an Integer key. The result is a DataSet and the message comes back through
        ''' sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/LoadSta", ReplyAction:="http://tempuri.org/ISolreRel/LoadStaResponse")>  _
        Function LoadSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/LoadSta", ReplyAction:="http://tempuri.org/ISolreRel/LoadStaResponse")>  _
        Function BeginLoadSta(ByVal FirmaID As String, ByVal StaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndLoadSta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Six parameters precede the message, three of them Booleans in a row: isNew,
        ''' bPuniPreracun, bSnimiSamoZaglavlje. A positional call that swaps two of them compiles
        ''' and sends the wrong flags. Named arguments such as bSnimiSamoZaglavlje:=True bind by
        ''' name and avoid that. Godina_NoviObracun is a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/SnimiObracun", ReplyAction:="http://tempuri.org/ISolreRel/SnimiObracunResponse")>  _
        Function SnimiObracun(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal bPuniPreracun As Boolean, ByVal bSnimiSamoZaglavlje As Boolean, ByVal Godina_NoviObracun As Short, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' The same seven request parameters as the blocking SnimiObracun, followed by callback and
        ''' state. Only sMessage and the Integer come back, through EndSnimiObracun.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/SnimiObracun", ReplyAction:="http://tempuri.org/ISolreRel/SnimiObracunResponse")>  _
        Function BeginSnimiObracun(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByVal bPuniPreracun As Boolean, ByVal bSnimiSamoZaglavlje As Boolean, ByVal Godina_NoviObracun As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiObracun(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' ProsljedjenaOsnovica is a Decimal, so the value is sent exactly, without floating-point
        ''' rounding; 1234.56 arrives as 1234.56. ObrJed is a plain String, and the result is
        ''' reported only in the returned String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/TekstilniPreracun", ReplyAction:="http://tempuri.org/ISolreRel/TekstilniPreracunResponse")>  _
        Function TekstilniPreracun(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ProsljedjenaOsnovica As Decimal, ByVal ObrJed As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/TekstilniPreracun", ReplyAction:="http://tempuri.org/ISolreRel/TekstilniPreracunResponse")>  _
        Function BeginTekstilniPreracun(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ProsljedjenaOsnovica As Decimal, ByVal ObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndTekstilniPreracun(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Returns a Boolean and also a ByRef message, so a caller can have a False result together
        ''' with text in sMessage to show.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/BrisiObracun", ReplyAction:="http://tempuri.org/ISolreRel/BrisiObracunResponse")>  _
        Function BrisiObracun(ByVal FirmaID As String, ByVal ObracunID As Integer, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/BrisiObracun", ReplyAction:="http://tempuri.org/ISolreRel/BrisiObracunResponse")>  _
        Function BeginBrisiObracun(ByVal FirmaID As String, ByVal ObracunID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiObracun(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The numeric types are mixed: Mjesec and Dio are Integer, while Godina and Entitet are
        ''' Short. A caller passing Integer variables must narrow Godina and Entitet explicitly.
        ''' There is no ByRef message; the answer is just the Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DaLiPostojiObracun", ReplyAction:="http://tempuri.org/ISolreRel/DaLiPostojiObracunResponse")>  _
        Function DaLiPostojiObracun(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Short, ByVal Dio As Integer, ByVal Entitet As Short, ByVal IDZaglavlja As Integer) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DaLiPostojiObracun", ReplyAction:="http://tempuri.org/ISolreRel/DaLiPostojiObracunResponse")>  _
        Function BeginDaLiPostojiObracun(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Short, ByVal Dio As Integer, ByVal Entitet As Short, ByVal IDZaglavlja As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDaLiPostojiObracun(ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The same parameters as OsnoviceSifrarnik_Snimi, but the result is a Boolean instead of
        ''' an Integer. Code adapted from one to the other has to change how it reads the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/SnimiStavku", ReplyAction:="http://tempuri.org/ISolreRel/SnimiStavkuResponse")>  _
        Function SnimiStavku(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/SnimiStavku", ReplyAction:="http://tempuri.org/ISolreRel/SnimiStavkuResponse")>  _
        Function BeginSnimiStavku(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' ZaZagID comes before StaID here, while VOL_SnimiSta takes StaID before ZagID. Both are
        ''' Integers, so a swapped call compiles and targets the wrong records.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/BrisiStavku", ReplyAction:="http://tempuri.org/ISolreRel/BrisiStavkuResponse")>  _
        Function BrisiStavku(ByVal FirmaID As String, ByVal ZaZagID As Integer, ByVal StaID As Integer, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/BrisiStavku", ReplyAction:="http://tempuri.org/ISolreRel/BrisiStavkuResponse")>  _
        Function BeginBrisiStavku(ByVal FirmaID As String, ByVal ZaZagID As Integer, ByVal StaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBrisiStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' xNizRadnika packs several values into one String. The separator and format are fixed by
        ''' the server, not by this contract. Godina_NoviObracun is a Short, as in SnimiObracun.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DodajRadnikeObracunu", ReplyAction:="http://tempuri.org/ISolreRel/DodajRadnikeObracunuResponse")>  _
        Function DodajRadnikeObracunu(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal xNizRadnika As String, ByVal Godina_NoviObracun As Short, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DodajRadnikeObracunu", ReplyAction:="http://tempuri.org/ISolreRel/DodajRadnikeObracunuResponse")>  _
        Function BeginDodajRadnikeObracunu(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal xNizRadnika As String, ByVal Godina_NoviObracun As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodajRadnikeObracunu(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The Decimal amount sits between two Shorts, iNaknada before and Vrsta after, with the
        ''' String xNaknada before it. Passing the Shorts positionally in the wrong order compiles
        ''' and sends the wrong codes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DodajNaknaduSvimRadnicima", ReplyAction:="http://tempuri.org/ISolreRel/DodajNaknaduSvimRadnicimaResponse")>  _
        Function DodajNaknaduSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iNaknada As Short, ByVal xNaknada As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DodajNaknaduSvimRadnicima", ReplyAction:="http://tempuri.org/ISolreRel/DodajNaknaduSvimRadnicimaResponse")>  _
        Function BeginDodajNaknaduSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iNaknada As Short, ByVal xNaknada As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodajNaknaduSvimRadnicima(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' ZagID is a String here although most operations take it as an Integer. Under Option
        ''' Strict a caller holding an Integer must convert it explicitly, for example with
        ''' ToString. DatNalog is a Date, and the serializer writes its DateTimeKind: a Local value
        ''' carries an offset and an Unspecified one carries none.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KnjiziPlatu", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatuResponse")>  _
        Function KnjiziPlatu(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KnjiziPlatu", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatuResponse")>  _
        Function BeginKnjiziPlatu(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKnjiziPlatu(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The same as KnjiziPlatu plus a DataSet, DSPosto, inserted before sMessage. It is ByVal,
        ''' so server-side edits to it are not returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KnjiziPlatu_Sa_Rasporedom", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatu_Sa_RasporedomResponse")>  _
        Function KnjiziPlatu_Sa_Rasporedom(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KnjiziPlatu_Sa_Rasporedom", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatu_Sa_RasporedomResponse")>  _
        Function BeginKnjiziPlatu_Sa_Rasporedom(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal PoPartneru As Short, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKnjiziPlatu_Sa_Rasporedom(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Drops the PoPartneru Short that KnjiziPlatu takes, so code switching between the two
        ''' cannot just change the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Trosak_Obaveze", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeResponse")>  _
        Function KnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Trosak_Obaveze", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeResponse")>  _
        Function BeginKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKnjiziPlatu_PelriTec_Plata_Trosak_Obaveze(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' VN and PrelazniKonto are adjacent Strings. Swapping them compiles and sends each value
        ''' under the other's wire name. UgovoriOD_Knjizi_PelriTec_Prenos_Placanje names the same
        ''' kind of argument KontoPrelazni.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniResponse")>  _
        Function KnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal VN As String, ByVal PrelazniKonto As String, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni", ReplyAction:="http://tempuri.org/ISolreRel/KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniResponse")>  _
        Function BeginKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatNalog As Date, ByVal VN As String, ByVal PrelazniKonto As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' ZagID is again a String, as in the KnjiziPlatu family. The Date travels with its
        ''' DateTimeKind, so a Local value and a Utc value of the same clock time can reach the
        ''' server differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/AzurirajDatumIsplate", ReplyAction:="http://tempuri.org/ISolreRel/AzurirajDatumIsplateResponse")>  _
        Function AzurirajDatumIsplate(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatumIsplate As Date, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/AzurirajDatumIsplate", ReplyAction:="http://tempuri.org/ISolreRel/AzurirajDatumIsplateResponse")>  _
        Function BeginAzurirajDatumIsplate(ByVal FirmaID As String, ByVal ZagID As String, ByVal DatumIsplate As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndAzurirajDatumIsplate(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The order is iGodina then iMjesec, all Shorts, while SpecifikacijaVlasnik_Izvjestaj
        ''' takes iMjesec before iGodina. A call written positionally for one and pasted into the
        ''' other compiles and swaps year and month.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/SpecifikacijaFBiH_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SpecifikacijaFBiH_IzvjestajResponse")>  _
        Function SpecifikacijaFBiH_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iGodina As Short, ByVal iMjesec As Short, ByVal iEntitet As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/SpecifikacijaFBiH_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SpecifikacijaFBiH_IzvjestajResponse")>  _
        Function BeginSpecifikacijaFBiH_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iGodina As Short, ByVal iMjesec As Short, ByVal iEntitet As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSpecifikacijaFBiH_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Mjesec, Godina and Entitet are Integers here, and only Elektronski is a Short.
        ''' MIP1023_Izvjestaj_RS has exactly the same signature, so the Action alone decides which
        ''' report the server builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/MIP1023_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/MIP1023_IzvjestajResponse")>  _
        Function MIP1023_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/MIP1023_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/MIP1023_IzvjestajResponse")>  _
        Function BeginMIP1023_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndMIP1023_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The ByRef sMessage sits in the middle, before Radnik and ObrJed, not last as in most
        ''' operations. A positional call copied from ZbirnaKesa_Izvjestaj and extended with two
        ''' Strings at the end will not compile until the order is fixed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PojedinacnaKesa_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PojedinacnaKesa_IzvjestajResponse")>  _
        Function PojedinacnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal Radnik As String, ByVal ObrJed As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PojedinacnaKesa_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PojedinacnaKesa_IzvjestajResponse")>  _
        Function BeginPojedinacnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal Radnik As String, ByVal ObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPojedinacnaKesa_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Radnik comes before the two Integer period bounds, the same order as
        ''' GodisnjiRekapitulacija_Izvjestaj. How the year and month are packed into each Integer is
        ''' left to the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PojedinacnaKesaRadnik_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PojedinacnaKesaRadnik_IzvjestajResponse")>  _
        Function PojedinacnaKesaRadnik_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PojedinacnaKesaRadnik_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PojedinacnaKesaRadnik_IzvjestajResponse")>  _
        Function BeginPojedinacnaKesaRadnik_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPojedinacnaKesaRadnik_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ZaEntitetRadnika is an Integer, while the month and year before it are Shorts. The order
        ''' is month then year, the reverse of SpecifikacijaFBiH_Izvjestaj.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/SpecifikacijaVlasnik_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SpecifikacijaVlasnik_IzvjestajResponse")>  _
        Function SpecifikacijaVlasnik_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal ZaEntitetRadnika As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/SpecifikacijaVlasnik_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SpecifikacijaVlasnik_IzvjestajResponse")>  _
        Function BeginSpecifikacijaVlasnik_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal ZaEntitetRadnika As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSpecifikacijaVlasnik_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as Dodaci_Izvjestaj: an Integer key followed by three Integers, then the
        ''' ByRef message. Only the Action separates the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/ZbirnaKesa_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/ZbirnaKesa_IzvjestajResponse")>  _
        Function ZbirnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/ZbirnaKesa_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/ZbirnaKesa_IzvjestajResponse")>  _
        Function BeginZbirnaKesa_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZbirnaKesa_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The Boolean is named ZdrZbirno here but isZbirno in SpecifikacijaRS_Izvjestaj, whose
        ''' parameter types are otherwise identical. Each name is matched on its own operation's
        ''' wire, so neither can be renamed to match the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DoprinosiNalozi_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/DoprinosiNalozi_IzvjestajResponse")>  _
        Function DoprinosiNalozi_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ZdrZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DoprinosiNalozi_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/DoprinosiNalozi_IzvjestajResponse")>  _
        Function BeginDoprinosiNalozi_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ZdrZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDoprinosiNalozi_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' isZbirno is a Short here, not a Boolean, so a caller passing True must convert it
        ''' explicitly; CShort(True) in VB gives -1, not 1. The parameter name ObrJed_PraznoSvi is
        ''' kept as the wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/MjestoIsplate_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/MjestoIsplate_IzvjestajResponse")>  _
        Function MjestoIsplate_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal isZbirno As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/MjestoIsplate_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/MjestoIsplate_IzvjestajResponse")>  _
        Function BeginMjestoIsplate_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal isZbirno As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndMjestoIsplate_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The same first six parameters as MjestoIsplate_Izvjestaj, but without isZbirno. The
        ''' ByRef message follows directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Obustave_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/Obustave_IzvjestajResponse")>  _
        Function Obustave_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Obustave_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/Obustave_IzvjestajResponse")>  _
        Function BeginObustave_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObustave_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as ZbirnaKesa_Izvjestaj; the Action picks the report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Dodaci_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/Dodaci_IzvjestajResponse")>  _
        Function Dodaci_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Dodaci_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/Dodaci_IzvjestajResponse")>  _
        Function BeginDodaci_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodaci_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no period or key, only the identifier, and returns bytes plus a ByRef message.
        ''' Statistika_Osnovice, Statistika_Dodaci, Statistika_Obustave and Statistika_UgovoriOD
        ''' share this exact signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Statistika_Kadrovska", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_KadrovskaResponse")>  _
        Function Statistika_Kadrovska(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Statistika_Kadrovska", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_KadrovskaResponse")>  _
        Function BeginStatistika_Kadrovska(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_Kadrovska(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' The period goes in two Integer bounds, followed by one String, JedanRadnik.
        ''' OLP1021_Izvjestaj and UgovoriOD_GodisnjiFBH_Novi share this exact signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/SYNOLIA1022_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SYNOLIA1022_IzvjestajResponse")>  _
        Function SYNOLIA1022_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The period bounds and JedanRadnik are sent when Begin is called; only sMessage and the
        ''' DataSet come back, through the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/SYNOLIA1022_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SYNOLIA1022_IzvjestajResponse")>  _
        Function BeginSYNOLIA1022_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSYNOLIA1022_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This has the same parameters as SYNOLIA1022_Izvjestaj, and only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/OLP1021_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/OLP1021_IzvjestajResponse")>  _
        Function OLP1021_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Only the Action differs from BeginSYNOLIA1022_Izvjestaj, so pairing this Begin with the
        ''' other operation's End would pass an IAsyncResult from a different operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/OLP1021_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/OLP1021_IzvjestajResponse")>  _
        Function BeginOLP1021_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and writes the reply's sMessage into the caller's variable, then the
        ''' IAsyncResult is spent.
        ''' </summary>
        Function EndOLP1021_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Besides the DataSet, this operation returns two Decimal figures through BrRad_Sati and
        ''' BrRad_God. Both are in/out, so their values at call time are also sent in the request.
        ''' Radnik comes before the GodinaMjesecOd and GodinaMjesecDo range here. In
        ''' SYNOLIA1022_Izvjestaj and OLP1021_Izvjestaj the range comes first and the employee parameter
        ''' is named JedanRadnik.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/GodisnjiRekapitulacija_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/GodisnjiRekapitulacija_IzvjestajResponse")>  _
        Function GodisnjiRekapitulacija_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef BrRad_Sati As Decimal, ByRef BrRad_God As Decimal, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' BrRad_Sati and BrRad_God are ByRef here, so their current values go into the request.
        ''' The figures the server computes are only read back through
        ''' EndGodisnjiRekapitulacija_Izvjestaj, not through these arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/GodisnjiRekapitulacija_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/GodisnjiRekapitulacija_IzvjestajResponse")>  _
        Function BeginGodisnjiRekapitulacija_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef BrRad_Sati As Decimal, ByRef BrRad_God As Decimal, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The three ByRef values come back in the same order as in Begin: BrRad_Sati, BrRad_God,
        ''' then sMessage, with the IAsyncResult last. Reordering them would break WCF's pairing of
        ''' Begin and End.
        ''' </summary>
        Function EndGodisnjiRekapitulacija_Izvjestaj(ByRef BrRad_Sati As Decimal, ByRef BrRad_God As Decimal, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' GodinaMjesecOD and GodinaMjesecDO end in upper-case OD and DO, while SYNOLIA1022_Izvjestaj
        ''' uses GodinaMjesecOd and GodinaMjesecDo. Parameter names are matched by exact case on the
        ''' wire, so each operation keeps its own spelling. isZbirno is a Boolean here but a Short
        ''' in MjestoIsplate_Izvjestaj.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PMIP1024_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PMIP1024_IzvjestajResponse")>  _
        Function PMIP1024_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOD As Integer, ByVal GodinaMjesecDO As Integer, ByVal Radnik As String, ByVal isZbirno As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' isZbirno is sent as a Boolean. MjestoIsplate_Izvjestaj uses a Short of the same name, so
        ''' code shared between the two cannot pass one variable to both without conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PMIP1024_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PMIP1024_IzvjestajResponse")>  _
        Function BeginPMIP1024_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOD As Integer, ByVal GodinaMjesecDO As Integer, ByVal Radnik As String, ByVal isZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns only the DataSet and sMessage; the period and isZbirno are not echoed back.
        ''' </summary>
        Function EndPMIP1024_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameter types as DoprinosiNalozi_Izvjestaj, with the Boolean named isZbirno.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/SpecifikacijaRS_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SpecifikacijaRS_IzvjestajResponse")>  _
        Function SpecifikacijaRS_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal isZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/SpecifikacijaRS_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/SpecifikacijaRS_IzvjestajResponse")>  _
        Function BeginSpecifikacijaRS_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal isZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSpecifikacijaRS_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' MJESECFilter and GODINA are Shorts, and Datum is a Date whose DateTimeKind goes with it.
        ''' Elektronski_MIP1023_RS adds a ByRef JIBObrJed before sMessage but is otherwise the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Elektronski_MIP1023", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_MIP1023Response")>  _
        Function Elektronski_MIP1023(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Elektronski_MIP1023", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_MIP1023Response")>  _
        Function BeginElektronski_MIP1023(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndElektronski_MIP1023(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Takes a year and a Date but no month, unlike Elektronski_MIP1023. Only bytes and
        ''' sMessage return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Elektronski_SYNOLIA1022", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_SYNOLIA1022Response")>  _
        Function Elektronski_SYNOLIA1022(ByVal FirmaID As String, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Elektronski_SYNOLIA1022", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_SYNOLIA1022Response")>  _
        Function BeginElektronski_SYNOLIA1022(ByVal FirmaID As String, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndElektronski_SYNOLIA1022(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as Elektronski_EPP2, Elektronski_EPP_XML and Elektronski_EPP_XML_ObrJed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Elektronski_EPP", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPPResponse")>  _
        Function Elektronski_EPP(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Elektronski_EPP", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPPResponse")>  _
        Function BeginElektronski_EPP(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndElektronski_EPP(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Identical parameters to Elektronski_EPP; switching between the two means changing only
        ''' which method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Elektronski_EPP2", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPP2Response")>  _
        Function Elektronski_EPP2(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Elektronski_EPP2", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPP2Response")>  _
        Function BeginElektronski_EPP2(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndElektronski_EPP2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Godina comes before Mjesec, both Integers. TimeSheet takes MJESEC first, so the two
        ''' orders cannot be mixed when porting calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGridResponse")>  _
        Function UgovoriOD_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGridResponse")>  _
        Function BeginUgovoriOD_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same shape and Integer result as OsnoviceSifrarnik_Snimi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SnimiResponse")>  _
        Function UgovoriOD_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SnimiResponse")>  _
        Function BeginUgovoriOD_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' xNizID carries several keys in one String, in a format the server defines.
        ''' UgovoriOD_Brisi has the same signature, so sending the copy list to the wrong method
        ''' compiles and deletes instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_Kopiraj", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_KopirajResponse")>  _
        Function UgovoriOD_Kopiraj(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_Kopiraj", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_KopirajResponse")>  _
        Function BeginUgovoriOD_Kopiraj(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_Kopiraj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Deletes by the same kind of packed String as UgovoriOD_Kopiraj. The Boolean result
        ''' together with sMessage is the only feedback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_BrisiResponse")>  _
        Function UgovoriOD_Brisi(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_BrisiResponse")>  _
        Function BeginUgovoriOD_Brisi(ByVal FirmaID As String, ByVal xNizID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_Brisi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Tip is a Byte, range 0 to 255. CByte(300) throws OverflowException on the caller's side
        ''' before any request is sent. sNiz is another packed String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_PrintObrazaca", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_PrintObrazacaResponse")>  _
        Function UgovoriOD_PrintObrazaca(ByVal FirmaID As String, ByVal Tip As Byte, ByVal sNiz As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_PrintObrazaca", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_PrintObrazacaResponse")>  _
        Function BeginUgovoriOD_PrintObrazaca(ByVal FirmaID As String, ByVal Tip As Byte, ByVal sNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_PrintObrazaca(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj and UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj have
        ''' the same signature; only the Action distinguishes the three reports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_Specifikacija", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaResponse")>  _
        Function UgovoriOD_Specifikacija(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_Specifikacija", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaResponse")>  _
        Function BeginUgovoriOD_Specifikacija(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_Specifikacija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same (String, String, ByRef String) shape as UgovoriOD_Specifikacija.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL2_IzvjestajResponse")>  _
        Function UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL2_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL2_IzvjestajResponse")>  _
        Function BeginUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_SpecifikacijaRS_DL2_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same shape again; the Action names the DL3 variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL3_IzvjestajResponse")>  _
        Function UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL3_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_SpecifikacijaRS_DL3_IzvjestajResponse")>  _
        Function BeginUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByVal FirmaID As String, ByVal xNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_SpecifikacijaRS_DL3_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Adds an AUG Boolean before sMessage. UgovoriOD_GodisnjiFBH_Novi has the same parameters
        ''' without it, so the two cannot be swapped by renaming the call alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBH", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBHResponse")>  _
        Function UgovoriOD_GodisnjiFBH(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal AUG As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBH", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBHResponse")>  _
        Function BeginUgovoriOD_GodisnjiFBH(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal AUG As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_GodisnjiFBH(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' iFilter is a Short and there is no ByRef message. The only outcomes are the returned
        ''' DataSet or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGridVirmana", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGridVirmanaResponse")>  _
        Function UgovoriOD_PopulateGridVirmana(ByVal FirmaID As String, ByVal iFilter As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGridVirmana", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_PopulateGridVirmanaResponse")>  _
        Function BeginUgovoriOD_PopulateGridVirmana(ByVal FirmaID As String, ByVal iFilter As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_PopulateGridVirmana(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String and has no ByRef message. UgovoriOD_Knjizi_PelriTec has the same
        ''' signature, so the Action is the only difference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_KnjiziResponse")>  _
        Function UgovoriOD_Knjizi(ByVal FirmaID As String, ByVal xNizID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_KnjiziResponse")>  _
        Function BeginUgovoriOD_Knjizi(ByVal FirmaID As String, ByVal xNizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_Knjizi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Identical parameters to UgovoriOD_Knjizi; the caller's choice of method sets the Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTec", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTecResponse")>  _
        Function UgovoriOD_Knjizi_PelriTec(ByVal FirmaID As String, ByVal xNizID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTec", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTecResponse")>  _
        Function BeginUgovoriOD_Knjizi_PelriTec(ByVal FirmaID As String, ByVal xNizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_Knjizi_PelriTec(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Here the account parameter is named KontoPrelazni. In
        ''' KnjiziPlatu_PelriTec_Plata_Obaveze_Prelazni it is PrelazniKonto, and each name is its
        ''' operation's wire name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTec_Prenos_Placanje", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeResponse")>  _
        Function UgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal FirmaID As String, ByVal xNizID As String, ByVal VN As String, ByVal KontoPrelazni As String) As String
        
        ''' <summary>
        ''' VN and KontoPrelazni are adjacent Strings, so swapping them compiles. The reply is only
        ''' the String read through EndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTec_Prenos_Placanje", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeResponse")>  _
        Function BeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal FirmaID As String, ByVal xNizID As String, ByVal VN As String, ByVal KontoPrelazni As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' There are no ByRef parameters, so this End takes only the IAsyncResult.
        ''' </summary>
        Function EndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' augTip is a Short selector passed as-is. The result is bytes, and sMessage reports
        ''' alongside.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_ExportAUG1031", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_ExportAUG1031Response")>  _
        Function UgovoriOD_ExportAUG1031(ByVal FirmaID As String, ByVal sNiz As String, ByVal augTip As Short, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_ExportAUG1031", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_ExportAUG1031Response")>  _
        Function BeginUgovoriOD_ExportAUG1031(ByVal FirmaID As String, ByVal sNiz As String, ByVal augTip As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_ExportAUG1031(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' The same as UgovoriOD_ExportAUG1031 without the Short selector.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_ExportASD1032", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_ExportASD1032Response")>  _
        Function UgovoriOD_ExportASD1032(ByVal FirmaID As String, ByVal sNiz As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_ExportASD1032", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_ExportASD1032Response")>  _
        Function BeginUgovoriOD_ExportASD1032(ByVal FirmaID As String, ByVal sNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_ExportASD1032(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as Statistika_Kadrovska.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Statistika_Osnovice", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_OsnoviceResponse")>  _
        Function Statistika_Osnovice(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Statistika_Osnovice", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_OsnoviceResponse")>  _
        Function BeginStatistika_Osnovice(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_Osnovice(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as the other Statistika operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Statistika_Dodaci", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_DodaciResponse")>  _
        Function Statistika_Dodaci(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Statistika_Dodaci", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_DodaciResponse")>  _
        Function BeginStatistika_Dodaci(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_Dodaci(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as the other Statistika operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Statistika_Obustave", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_ObustaveResponse")>  _
        Function Statistika_Obustave(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Statistika_Obustave", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_ObustaveResponse")>  _
        Function BeginStatistika_Obustave(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_Obustave(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' The first parameter is named Firma, not FirmaID, and that name is its wire name.
        ''' SaBrisanjem is a Boolean passed positionally after the DataSet. ImportXML_Tring has the
        ''' same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/ImportXML", ReplyAction:="http://tempuri.org/ISolreRel/ImportXMLResponse")>  _
        Function ImportXML(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/ImportXML", ReplyAction:="http://tempuri.org/ISolreRel/ImportXMLResponse")>  _
        Function BeginImportXML(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportXML(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes only an Integer key and returns bytes. There is no ByRef message, so any failure
        ''' reaches the caller as a fault. Place_Export_Core_Virmani and Place_Export_Core_Fin have
        ''' the same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Place_ExportSAP", ReplyAction:="http://tempuri.org/ISolreRel/Place_ExportSAPResponse")>  _
        Function Place_ExportSAP(ByVal FirmaID As String, ByVal ZagID As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Place_ExportSAP", ReplyAction:="http://tempuri.org/ISolreRel/Place_ExportSAPResponse")>  _
        Function BeginPlace_ExportSAP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlace_ExportSAP(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as Place_ExportSAP; the Action selects the export.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Place_Export_Core_Virmani", ReplyAction:="http://tempuri.org/ISolreRel/Place_Export_Core_VirmaniResponse")>  _
        Function Place_Export_Core_Virmani(ByVal FirmaID As String, ByVal ZagID As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Place_Export_Core_Virmani", ReplyAction:="http://tempuri.org/ISolreRel/Place_Export_Core_VirmaniResponse")>  _
        Function BeginPlace_Export_Core_Virmani(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlace_Export_Core_Virmani(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as Place_ExportSAP.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Place_Export_Core_Fin", ReplyAction:="http://tempuri.org/ISolreRel/Place_Export_Core_FinResponse")>  _
        Function Place_Export_Core_Fin(ByVal FirmaID As String, ByVal ZagID As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Place_Export_Core_Fin", ReplyAction:="http://tempuri.org/ISolreRel/Place_Export_Core_FinResponse")>  _
        Function BeginPlace_Export_Core_Fin(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlace_Export_Core_Fin(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' One of several (String, Integer) to DataSet operations without a message, along with
        ''' Evidencija_Load, VOL_PopulateGridSta, VOL_LoadZAG, VOL_LoadSTA and Plate_ExportPriprema.
        ''' Only the Action tells them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Place_ListaPoslanihNeposlanihEmailovia", ReplyAction:="http://tempuri.org/ISolreRel/Place_ListaPoslanihNeposlanihEmailoviaResponse")>  _
        Function Place_ListaPoslanihNeposlanihEmailovia(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Place_ListaPoslanihNeposlanihEmailovia", ReplyAction:="http://tempuri.org/ISolreRel/Place_ListaPoslanihNeposlanihEmailoviaResponse")>  _
        Function BeginPlace_ListaPoslanihNeposlanihEmailovia(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlace_ListaPoslanihNeposlanihEmailovia(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Jezik is a String sent as-is to the server. Evidencija_PopulatePeriod_Za_Obracun has the
        ''' same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriod", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriodResponse")>  _
        Function Evidencija_PopulatePeriod(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriod", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriodResponse")>  _
        Function BeginEvidencija_PopulatePeriod(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_PopulatePeriod(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Jezik followed by a Short, PlacePravo. Evidencija_PopulateZaposleni has the same
        ''' signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateOdjel", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateOdjelResponse")>  _
        Function Evidencija_PopulateOdjel(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateOdjel", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateOdjelResponse")>  _
        Function BeginEvidencija_PopulateOdjel(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_PopulateOdjel(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as Evidencija_PopulateOdjel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateZaposleni", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateZaposleniResponse")>  _
        Function Evidencija_PopulateZaposleni(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateZaposleni", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateZaposleniResponse")>  _
        Function BeginEvidencija_PopulateZaposleni(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_PopulateZaposleni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Three Strings sit in a row, Odjel, RadnikID and Jezik, between the Shorts Dio and
        ''' PlacePravo. A positional call that reorders them compiles and sends each value under the
        ''' wrong name. Godina, Mjesec and Dio are Shorts here, while Evidencija_DopuniSate takes
        ''' them as Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateGridResponse")>  _
        Function Evidencija_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Odjel As String, ByVal RadnikID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateGrid", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateGridResponse")>  _
        Function BeginEvidencija_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Odjel As String, ByVal RadnikID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A Sub, yet the attribute still sets a ReplyAction and leaves IsOneWay at false. The
        ''' caller waits for the empty reply, and a server fault is still raised as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_BrisiResponse")>  _
        Sub Evidencija_Brisi(ByVal FirmaID As String, ByVal ID As Integer)
        
        ''' <summary>
        ''' Even for a Sub, Begin returns an IAsyncResult. The caller must keep it to call
        ''' EndEvidencija_Brisi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_Brisi", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_BrisiResponse")>  _
        Function BeginEvidencija_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns nothing, but it is the only place a server fault for the asynchronous call
        ''' surfaces. Skipping it hides failures.
        ''' </summary>
        Sub EndEvidencija_Brisi(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Godina, Mjesec and Dio are Integers here, unlike the Short versions in
        ''' Evidencija_PopulateGrid. The outcome is the returned String; there is no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_DopuniSate", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_DopuniSateResponse")>  _
        Function Evidencija_DopuniSate(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal PlacePravo As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_DopuniSate", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_DopuniSateResponse")>  _
        Function BeginEvidencija_DopuniSate(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal PlacePravo As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_DopuniSate(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Loads by a single Integer ID with no message parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_Load", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_LoadResponse")>  _
        Function Evidencija_Load(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_Load", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_LoadResponse")>  _
        Function BeginEvidencija_Load(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The order is ID, then DS, with no isNew flag, unlike the code-list Snimi operations that
        ''' take xDS then isNew. Code cannot be moved between them by renaming alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_SnimiResponse")>  _
        Function Evidencija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal DS As System.Data.DataSet) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_Snimi", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_SnimiResponse")>  _
        Function BeginEvidencija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' NizID is the last parameter and packs several keys into a String. Verification results
        ''' come back only as the returned String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_Verificiraj", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_VerificirajResponse")>  _
        Function Evidencija_Verificiraj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal PlacePravo As Short, ByVal NizID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_Verificiraj", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_VerificirajResponse")>  _
        Function BeginEvidencija_Verificiraj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal PlacePravo As Short, ByVal NizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_Verificiraj(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as Evidencija_PopulatePeriod; the Action picks which list the server
        ''' builds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriod_Za_Obracun", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriod_Za_ObracunResponse")>  _
        Function Evidencija_PopulatePeriod_Za_Obracun(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriod_Za_Obracun", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulatePeriod_Za_ObracunResponse")>  _
        Function BeginEvidencija_PopulatePeriod_Za_Obracun(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_PopulatePeriod_Za_Obracun(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String and also fills a ByRef message, so both carry feedback. The year, month
        ''' and part are Shorts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_Plate_Kreiraj_ProvjeraPodataka", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_Plate_Kreiraj_ProvjeraPodatakaResponse")>  _
        Function Evidencija_Plate_Kreiraj_ProvjeraPodataka(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_Plate_Kreiraj_ProvjeraPodataka", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_Plate_Kreiraj_ProvjeraPodatakaResponse")>  _
        Function BeginEvidencija_Plate_Kreiraj_ProvjeraPodataka(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_Plate_Kreiraj_ProvjeraPodataka(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The same first five parameters as Evidencija_Plate_Kreiraj_ProvjeraPodataka, plus an
        ''' Entitet Short. sMessage is dropped, so the returned String is the only feedback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_Plate_Kreiraj", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_Plate_KreirajResponse")>  _
        Function Evidencija_Plate_Kreiraj(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Entitet As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_Plate_Kreiraj", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_Plate_KreirajResponse")>  _
        Function BeginEvidencija_Plate_Kreiraj(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Entitet As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_Plate_Kreiraj(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The Short is spelled Zbiro. That is its wire name, so it has to stay as is.
        ''' RAD1_2_Izvjestaj has the same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/RAD1_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/RAD1_IzvjestajResponse")>  _
        Function RAD1_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/RAD1_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/RAD1_IzvjestajResponse")>  _
        Function BeginRAD1_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRAD1_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as RAD1_Izvjestaj.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/RAD1_2_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/RAD1_2_IzvjestajResponse")>  _
        Function RAD1_2_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/RAD1_2_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/RAD1_2_IzvjestajResponse")>  _
        Function BeginRAD1_2_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRAD1_2_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes a year as an Integer and a Boolean named Zbirno, not the Short Zbiro that
        ''' RAD1_Izvjestaj uses. Code moving between them needs both type and name changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/RAD1G_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/RAD1G_IzvjestajResponse")>  _
        Function RAD1G_Izvjestaj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal Zbirno As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/RAD1G_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/RAD1G_IzvjestajResponse")>  _
        Function BeginRAD1G_Izvjestaj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal Zbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRAD1G_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only the identifier and the Jezik String. There is no ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_PopulateGridZag", ReplyAction:="http://tempuri.org/ISolreRel/VOL_PopulateGridZagResponse")>  _
        Function VOL_PopulateGridZag(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_PopulateGridZag", ReplyAction:="http://tempuri.org/ISolreRel/VOL_PopulateGridZagResponse")>  _
        Function BeginVOL_PopulateGridZag(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVOL_PopulateGridZag(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same (String, Integer) to DataSet shape as VOL_LoadZAG.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_PopulateGridSta", ReplyAction:="http://tempuri.org/ISolreRel/VOL_PopulateGridStaResponse")>  _
        Function VOL_PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_PopulateGridSta", ReplyAction:="http://tempuri.org/ISolreRel/VOL_PopulateGridStaResponse")>  _
        Function BeginVOL_PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVOL_PopulateGridSta(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Seventeen parameters in a fixed order: three Decimals, four account Strings, two
        ''' Decimals, four more account Strings, then sMessage. A positional call that shifts one
        ''' String compiles and stores it under the wrong name. Named arguments such as
        ''' KontoTrPR:=value bind by name and keep the order safe.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_SnimiZag", ReplyAction:="http://tempuri.org/ISolreRel/VOL_SnimiZagResponse")>  _
        Function VOL_SnimiZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal PIOIznos As Decimal, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNez As String, ByVal KontoTrNez As String, ByVal TOIznos As Decimal, ByVal PRIznos As Decimal, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' The asynchronous form repeats all seventeen request parameters before callback and
        ''' state. Any change to the blocking signature has to be mirrored here and in
        ''' EndVOL_SnimiZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_SnimiZag", ReplyAction:="http://tempuri.org/ISolreRel/VOL_SnimiZagResponse")>  _
        Function BeginVOL_SnimiZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal PIOIznos As Decimal, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNez As String, ByVal KontoTrNez As String, ByVal TOIznos As Decimal, ByVal PRIznos As Decimal, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVOL_SnimiZag(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' StaID comes before ZagID here, the reverse of BrisiStavku's ZaZagID then StaID. Six
        ''' Decimals follow RadnikID in a fixed order, and swapping any two still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_SnimiSta", ReplyAction:="http://tempuri.org/ISolreRel/VOL_SnimiStaResponse")>  _
        Function VOL_SnimiSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal RadnikID As String, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal NezIznos As Decimal, ByVal PIOIznos As Decimal, ByVal TOiznos As Decimal, ByVal TRiznos As Decimal, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_SnimiSta", ReplyAction:="http://tempuri.org/ISolreRel/VOL_SnimiStaResponse")>  _
        Function BeginVOL_SnimiSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ZagID As Integer, ByVal RadnikID As String, ByVal Osnovica As Decimal, ByVal NezPosto As Decimal, ByVal NezIznos As Decimal, ByVal PIOIznos As Decimal, ByVal TOiznos As Decimal, ByVal TRiznos As Decimal, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVOL_SnimiSta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Same shape as VOL_LoadSTA, keyed by ZagID instead of StaID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_LoadZAG", ReplyAction:="http://tempuri.org/ISolreRel/VOL_LoadZAGResponse")>  _
        Function VOL_LoadZAG(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_LoadZAG", ReplyAction:="http://tempuri.org/ISolreRel/VOL_LoadZAGResponse")>  _
        Function BeginVOL_LoadZAG(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVOL_LoadZAG(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Keyed by StaID; the Action is the only difference from VOL_LoadZAG.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_LoadSTA", ReplyAction:="http://tempuri.org/ISolreRel/VOL_LoadSTAResponse")>  _
        Function VOL_LoadSTA(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_LoadSTA", ReplyAction:="http://tempuri.org/ISolreRel/VOL_LoadSTAResponse")>  _
        Function BeginVOL_LoadSTA(ByVal FirmaID As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVOL_LoadSTA(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' A request-reply Sub like Evidencija_Brisi. The caller blocks until the empty reply and
        ''' sees faults as exceptions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_BrisiZAG", ReplyAction:="http://tempuri.org/ISolreRel/VOL_BrisiZAGResponse")>  _
        Sub VOL_BrisiZAG(ByVal FirmaID As String, ByVal ZagID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_BrisiZAG", ReplyAction:="http://tempuri.org/ISolreRel/VOL_BrisiZAGResponse")>  _
        Function BeginVOL_BrisiZAG(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndVOL_BrisiZAG(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same shape as VOL_BrisiZAG, keyed by StaID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_BrisiSTA", ReplyAction:="http://tempuri.org/ISolreRel/VOL_BrisiSTAResponse")>  _
        Sub VOL_BrisiSTA(ByVal FirmaID As String, ByVal StaID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_BrisiSTA", ReplyAction:="http://tempuri.org/ISolreRel/VOL_BrisiSTAResponse")>  _
        Function BeginVOL_BrisiSTA(ByVal FirmaID As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndVOL_BrisiSTA(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' All eight account values are ByRef Strings, so their current contents go into the
        ''' request and the server's replies overwrite them. The "NEZ" parts are upper-case here but
        ''' "Nez" in VOL_SnimiZag, and each operation keeps its own wire names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_GetPrijedlogKonta", ReplyAction:="http://tempuri.org/ISolreRel/VOL_GetPrijedlogKontaResponse")>  _
        Sub VOL_GetPrijedlogKonta(ByVal FirmaID As String, ByRef KontoObPIO As String, ByRef KontoTrPIO As String, ByRef KontoObNEZ As String, ByRef KontoTrNEZ As String, ByRef KontoObTO As String, ByRef KontoTrTO As String, ByRef KontoObPR As String, ByRef KontoTrPR As String)
        
        ''' <summary>
        ''' The eight ByRef Strings given here are only sent; their reply values arrive through
        ''' EndVOL_GetPrijedlogKonta, not through these variables.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_GetPrijedlogKonta", ReplyAction:="http://tempuri.org/ISolreRel/VOL_GetPrijedlogKontaResponse")>  _
        Function BeginVOL_GetPrijedlogKonta(ByVal FirmaID As String, ByRef KontoObPIO As String, ByRef KontoTrPIO As String, ByRef KontoObNEZ As String, ByRef KontoTrNEZ As String, ByRef KontoObTO As String, ByRef KontoTrTO As String, ByRef KontoObPR As String, ByRef KontoTrPR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The eight ByRef parameters come back in the same order as in Begin, then the
        ''' IAsyncResult. Reordering any of them breaks the Begin/End pairing.
        ''' </summary>
        Sub EndVOL_GetPrijedlogKonta(ByRef KontoObPIO As String, ByRef KontoTrPIO As String, ByRef KontoObNEZ As String, ByRef KontoTrNEZ As String, ByRef KontoObTO As String, ByRef KontoTrTO As String, ByRef KontoObPR As String, ByRef KontoTrPR As String, ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' A Sub whose only result is the ByRef sMessage, so a caller learns the outcome by reading
        ''' that String after the call. Datnalog travels with its DateTimeKind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_FinNalog", ReplyAction:="http://tempuri.org/ISolreRel/VOL_FinNalogResponse")>  _
        Sub VOL_FinNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String)
        
        ''' <summary>
        ''' sMessage goes out with the request; the reply's version is read through EndVOL_FinNalog.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_FinNalog", ReplyAction:="http://tempuri.org/ISolreRel/VOL_FinNalogResponse")>  _
        Function BeginVOL_FinNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' A Sub End with a ByRef message. It blocks until the reply arrives, then writes the
        ''' server's sMessage into the caller's variable.
        ''' </summary>
        Sub EndVOL_FinNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same signature as VOL_FinNalog; the Action selects the variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTec", ReplyAction:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTecResponse")>  _
        Sub VOL_FinNalog_PelriTec(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTec", ReplyAction:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTecResponse")>  _
        Function BeginVOL_FinNalog_PelriTec(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndVOL_FinNalog_PelriTec(ByRef sMessage As String, ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Adds PrelazniKonto before sMessage. It sits next to the Jezik String, so a swapped
        ''' positional call compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTec_Prijenos", ReplyAction:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTec_PrijenosResponse")>  _
        Sub VOL_FinNalog_PelriTec_Prijenos(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal PrelazniKonto As String, ByRef sMessage As String)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTec_Prijenos", ReplyAction:="http://tempuri.org/ISolreRel/VOL_FinNalog_PelriTec_PrijenosResponse")>  _
        Function BeginVOL_FinNalog_PelriTec_Prijenos(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal PrelazniKonto As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndVOL_FinNalog_PelriTec_Prijenos(ByRef sMessage As String, ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' NizZaBrisanje comes before ZaZagID, the reverse of BrisiStavku, where the header key is
        ''' first. The outcome returns only in sMessage because this is a Sub.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/BrisiMultiStavke", ReplyAction:="http://tempuri.org/ISolreRel/BrisiMultiStavkeResponse")>  _
        Sub BrisiMultiStavke(ByVal FirmaID As String, ByVal NizZaBrisanje As String, ByVal ZaZagID As Integer, ByRef sMessage As String)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/BrisiMultiStavke", ReplyAction:="http://tempuri.org/ISolreRel/BrisiMultiStavkeResponse")>  _
        Function BeginBrisiMultiStavke(ByVal FirmaID As String, ByVal NizZaBrisanje As String, ByVal ZaZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndBrisiMultiStavke(ByRef sMessage As String, ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Same signature as Statistika_Kadrovska.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Statistika_UgovoriOD", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_UgovoriODResponse")>  _
        Function Statistika_UgovoriOD(ByVal FirmaID As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Statistika_UgovoriOD", ReplyAction:="http://tempuri.org/ISolreRel/Statistika_UgovoriODResponse")>  _
        Function BeginStatistika_UgovoriOD(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_UgovoriOD(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' PeriodDO is a single Integer upper bound, and Aktivni is a Short passed as-is. Only the
        ''' DataSet and sMessage return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/ObustaveGod_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/ObustaveGod_IzvjestajResponse")>  _
        Function ObustaveGod_Izvjestaj(ByVal FirmaID As String, ByVal PeriodDO As Integer, ByVal Aktivni As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/ObustaveGod_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/ObustaveGod_IzvjestajResponse")>  _
        Function BeginObustaveGod_Izvjestaj(ByVal FirmaID As String, ByVal PeriodDO As Integer, ByVal Aktivni As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndObustaveGod_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Thirteen request parameters with no ByRef message; the String result is the only
        ''' feedback. Kolona and Tekst are two adjacent Strings at the end and Napomena is a third,
        ''' so reordering them compiles silently. SingleDatum travels with its DateTimeKind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_DopuniSateDnevne", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_DopuniSateDnevneResponse")>  _
        Function Evidencija_DopuniSateDnevne(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal VrstaRadaID As Integer, ByVal Sati As Decimal, ByVal Napomena As String, ByVal PlacePravo As Short, ByVal Vrsta As Short, ByVal SingleDatum As Date, ByVal Kolona As String, ByVal Tekst As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_DopuniSateDnevne", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_DopuniSateDnevneResponse")>  _
        Function BeginEvidencija_DopuniSateDnevne(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal VrstaRadaID As Integer, ByVal Sati As Decimal, ByVal Napomena As String, ByVal PlacePravo As Short, ByVal Vrsta As Short, ByVal SingleDatum As Date, ByVal Kolona As String, ByVal Tekst As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_DopuniSateDnevne(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' MJESEC comes before GODINA, all Integers, while the Evidencija operations put Godina
        ''' first. A positional call copied between them swaps year and month.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/TimeSheet", ReplyAction:="http://tempuri.org/ISolreRel/TimeSheetResponse")>  _
        Function TimeSheet(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/TimeSheet", ReplyAction:="http://tempuri.org/ISolreRel/TimeSheetResponse")>  _
        Function BeginTimeSheet(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndTimeSheet(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' TimeSheet plus a Sinteticki Boolean before sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/TimeSheet_Rekap", ReplyAction:="http://tempuri.org/ISolreRel/TimeSheet_RekapResponse")>  _
        Function TimeSheet_Rekap(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Sinteticki As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/TimeSheet_Rekap", ReplyAction:="http://tempuri.org/ISolreRel/TimeSheet_RekapResponse")>  _
        Function BeginTimeSheet_Rekap(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Sinteticki As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndTimeSheet_Rekap(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The last parameter is lower-case dio, unlike Dio in the other Evidencija operations, and
        ''' that spelling is its wire name. It is a request-reply Sub, so failures surface only as
        ''' faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_BrisiSVE", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_BrisiSVEResponse")>  _
        Sub Evidencija_BrisiSVE(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal dio As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_BrisiSVE", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_BrisiSVEResponse")>  _
        Function BeginEvidencija_BrisiSVE(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal dio As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndEvidencija_BrisiSVE(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The ByRef message here is named errMsg rather than sMessage; the name is part of the
        ''' wire format. isSvi is a Short, not a Boolean, so a caller converting True gets -1.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateCBORadnici", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateCBORadniciResponse")>  _
        Function Evidencija_PopulateCBORadnici(ByVal FirmaID As String, ByVal PlacePravo As Short, ByVal isSvi As Short, ByRef errMsg As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Evidencija_PopulateCBORadnici", ReplyAction:="http://tempuri.org/ISolreRel/Evidencija_PopulateCBORadniciResponse")>  _
        Function BeginEvidencija_PopulateCBORadnici(ByVal FirmaID As String, ByVal PlacePravo As Short, ByVal isSvi As Short, ByRef errMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEvidencija_PopulateCBORadnici(ByRef errMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Godina is an Integer key with a ByRef message. It has the same shape as LoadZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Invalidi_EP2", ReplyAction:="http://tempuri.org/ISolreRel/Invalidi_EP2Response")>  _
        Function Invalidi_EP2(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Invalidi_EP2", ReplyAction:="http://tempuri.org/ISolreRel/Invalidi_EP2Response")>  _
        Function BeginInvalidi_EP2(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndInvalidi_EP2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only the identifier, so the server decides the scope. There is no message
        ''' parameter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Invalidi_EP3", ReplyAction:="http://tempuri.org/ISolreRel/Invalidi_EP3Response")>  _
        Function Invalidi_EP3(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Invalidi_EP3", ReplyAction:="http://tempuri.org/ISolreRel/Invalidi_EP3Response")>  _
        Function BeginInvalidi_EP3(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndInvalidi_EP3(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as SYNOLIA1022_Izvjestaj and OLP1021_Izvjestaj, and lacks the AUG flag of
        ''' UgovoriOD_GodisnjiFBH.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBH_Novi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBH_NoviResponse")>  _
        Function UgovoriOD_GodisnjiFBH_Novi(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBH_Novi", ReplyAction:="http://tempuri.org/ISolreRel/UgovoriOD_GodisnjiFBH_NoviResponse")>  _
        Function BeginUgovoriOD_GodisnjiFBH_Novi(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUgovoriOD_GodisnjiFBH_Novi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only the identifier and returns a String, so the whole outcome is that String or a
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/OsvjeziRadniStaz", ReplyAction:="http://tempuri.org/ISolreRel/OsvjeziRadniStazResponse")>  _
        Function OsvjeziRadniStaz(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/OsvjeziRadniStaz", ReplyAction:="http://tempuri.org/ISolreRel/OsvjeziRadniStazResponse")>  _
        Function BeginOsvjeziRadniStaz(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndOsvjeziRadniStaz(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Five Shorts run in a row, plos_minuli through plos_tip, followed by the Decimal
        ''' plos_stopa. Positional callers can swap Shorts without any compile error. decIznos and
        ''' plos_stopa are both Decimal, so they are sent exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/DodajOsnovicuSvimRadnicima", ReplyAction:="http://tempuri.org/ISolreRel/DodajOsnovicuSvimRadnicimaResponse")>  _
        Function DodajOsnovicuSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iOsnovica As Short, ByVal nazivOsnovice As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal plos_minuli As Short, ByVal plos_stim As Short, ByVal plos_vrsta As Short, ByVal plos_tip As Short, ByVal plos_stopa As Decimal, ByVal Godina_NoviObracun As Short, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/DodajOsnovicuSvimRadnicima", ReplyAction:="http://tempuri.org/ISolreRel/DodajOsnovicuSvimRadnicimaResponse")>  _
        Function BeginDodajOsnovicuSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iOsnovica As Short, ByVal nazivOsnovice As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal plos_minuli As Short, ByVal plos_stim As Short, ByVal plos_vrsta As Short, ByVal plos_tip As Short, ByVal plos_stopa As Decimal, ByVal Godina_NoviObracun As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDodajOsnovicuSvimRadnicima(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' UserName and PlacePravo go in; the result is a String and an errMsg. GetUserOdjeli_ELI
        ''' has the same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/GetUserOdjeli", ReplyAction:="http://tempuri.org/ISolreRel/GetUserOdjeliResponse")>  _
        Function GetUserOdjeli(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/GetUserOdjeli", ReplyAction:="http://tempuri.org/ISolreRel/GetUserOdjeliResponse")>  _
        Function BeginGetUserOdjeli(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetUserOdjeli(ByRef errMsg As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same signature as GetUserOdjeli; the Action picks the variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/GetUserOdjeli_ELI", ReplyAction:="http://tempuri.org/ISolreRel/GetUserOdjeli_ELIResponse")>  _
        Function GetUserOdjeli_ELI(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/GetUserOdjeli_ELI", ReplyAction:="http://tempuri.org/ISolreRel/GetUserOdjeli_ELIResponse")>  _
        Function BeginGetUserOdjeli_ELI(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetUserOdjeli_ELI(ByRef errMsg As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' isKnjiga is a Boolean switch sent with RadnikID. The result is a DataSet plus sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/MaticnaEvidencija", ReplyAction:="http://tempuri.org/ISolreRel/MaticnaEvidencijaResponse")>  _
        Function MaticnaEvidencija(ByVal FirmaID As String, ByVal RadnikID As String, ByVal isKnjiga As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/MaticnaEvidencija", ReplyAction:="http://tempuri.org/ISolreRel/MaticnaEvidencijaResponse")>  _
        Function BeginMaticnaEvidencija(ByVal FirmaID As String, ByVal RadnikID As String, ByVal isKnjiga As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndMaticnaEvidencija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' TimeSheet with an extra Vrijeme String inserted after Jezik. Two adjacent Strings can be
        ''' swapped without a compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/TimeSheet_Novi", ReplyAction:="http://tempuri.org/ISolreRel/TimeSheet_NoviResponse")>  _
        Function TimeSheet_Novi(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Vrijeme As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/TimeSheet_Novi", ReplyAction:="http://tempuri.org/ISolreRel/TimeSheet_NoviResponse")>  _
        Function BeginTimeSheet_Novi(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Vrijeme As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndTimeSheet_Novi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as ImportXML, including the Firma parameter name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/ImportXML_Tring", ReplyAction:="http://tempuri.org/ISolreRel/ImportXML_TringResponse")>  _
        Function ImportXML_Tring(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/ImportXML_Tring", ReplyAction:="http://tempuri.org/ISolreRel/ImportXML_TringResponse")>  _
        Function BeginImportXML_Tring(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportXML_Tring(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' PLZ_ID is an Integer key, with the same (String, Integer, ByRef String) shape as
        ''' LoadZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Posto_PopulateGRID", ReplyAction:="http://tempuri.org/ISolreRel/Posto_PopulateGRIDResponse")>  _
        Function Posto_PopulateGRID(ByVal FirmaID As String, ByVal PLZ_ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Posto_PopulateGRID", ReplyAction:="http://tempuri.org/ISolreRel/Posto_PopulateGRIDResponse")>  _
        Function BeginPosto_PopulateGRID(ByVal FirmaID As String, ByVal PLZ_ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPosto_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Two ByRef Strings, JIBObrJed then sMessage, both travel out and back. The caller sees
        ''' the server's JIBObrJed only after the call returns or through the End method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Elektronski_MIP1023_RS", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_MIP1023_RSResponse")>  _
        Function Elektronski_MIP1023_RS(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef JIBObrJed As String, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' The current JIBObrJed and sMessage values go out with the request. Neither variable is
        ''' updated by Begin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Elektronski_MIP1023_RS", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_MIP1023_RSResponse")>  _
        Function BeginElektronski_MIP1023_RS(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef JIBObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns JIBObrJed first, then sMessage, in Begin's order, followed by the IAsyncResult.
        ''' </summary>
        Function EndElektronski_MIP1023_RS(ByRef JIBObrJed As String, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same signature as MIP1023_Izvjestaj.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/MIP1023_Izvjestaj_RS", ReplyAction:="http://tempuri.org/ISolreRel/MIP1023_Izvjestaj_RSResponse")>  _
        Function MIP1023_Izvjestaj_RS(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/MIP1023_Izvjestaj_RS", ReplyAction:="http://tempuri.org/ISolreRel/MIP1023_Izvjestaj_RSResponse")>  _
        Function BeginMIP1023_Izvjestaj_RS(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal Elektronski As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndMIP1023_Izvjestaj_RS(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same (String, Integer) to DataSet shape as Place_ListaPoslanihNeposlanihEmailovia.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Plate_ExportPriprema", ReplyAction:="http://tempuri.org/ISolreRel/Plate_ExportPripremaResponse")>  _
        Function Plate_ExportPriprema(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Plate_ExportPriprema", ReplyAction:="http://tempuri.org/ISolreRel/Plate_ExportPripremaResponse")>  _
        Function BeginPlate_ExportPriprema(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlate_ExportPriprema(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Dobit, Turisticke and Sume are ByRef Decimals, so their current values are also sent.
        ''' The server's figures overwrite them when the call returns. The String result carries any
        ''' other outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Plate_getZadnjiDobitTuristickeSume", ReplyAction:="http://tempuri.org/ISolreRel/Plate_getZadnjiDobitTuristickeSumeResponse")>  _
        Function Plate_getZadnjiDobitTuristickeSume(ByVal FirmaID As String, ByRef Dobit As Decimal, ByRef Turisticke As Decimal, ByRef Sume As Decimal) As String
        
        ''' <summary>
        ''' The three Decimals given here are only sent; their reply values come through
        ''' EndPlate_getZadnjiDobitTuristickeSume.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Plate_getZadnjiDobitTuristickeSume", ReplyAction:="http://tempuri.org/ISolreRel/Plate_getZadnjiDobitTuristickeSumeResponse")>  _
        Function BeginPlate_getZadnjiDobitTuristickeSume(ByVal FirmaID As String, ByRef Dobit As Decimal, ByRef Turisticke As Decimal, ByRef Sume As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the three Decimals in Begin's order, then the String result.
        ''' </summary>
        Function EndPlate_getZadnjiDobitTuristickeSume(ByRef Dobit As Decimal, ByRef Turisticke As Decimal, ByRef Sume As Decimal, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' PLOS_ID is an Integer key and Veza a String value. The String result is the only
        ''' feedback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PlateUpdateOsnovicaVeza", ReplyAction:="http://tempuri.org/ISolreRel/PlateUpdateOsnovicaVezaResponse")>  _
        Function PlateUpdateOsnovicaVeza(ByVal FirmaID As String, ByVal PLOS_ID As Integer, ByVal Veza As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PlateUpdateOsnovicaVeza", ReplyAction:="http://tempuri.org/ISolreRel/PlateUpdateOsnovicaVezaResponse")>  _
        Function BeginPlateUpdateOsnovicaVeza(ByVal FirmaID As String, ByVal PLOS_ID As Integer, ByVal Veza As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlateUpdateOsnovicaVeza(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' GodinaDO is a third Integer after the two period bounds. Swapping it with either bound
        ''' compiles and sends the wrong period.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/PP812_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PP812_IzvjestajResponse")>  _
        Function PP812_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDO As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/PP812_Izvjestaj", ReplyAction:="http://tempuri.org/ISolreRel/PP812_IzvjestajResponse")>  _
        Function BeginPP812_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal GodinaDO As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPP812_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes Firma, not FirmaID, like the XML imports, but has no SaBrisanjem flag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/ImportXLS_Dodaci", ReplyAction:="http://tempuri.org/ISolreRel/ImportXLS_DodaciResponse")>  _
        Function ImportXLS_Dodaci(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/ImportXLS_Dodaci", ReplyAction:="http://tempuri.org/ISolreRel/ImportXLS_DodaciResponse")>  _
        Function BeginImportXLS_Dodaci(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImportXLS_Dodaci(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' MjestoIsplate is a String filter sent as-is. The operation that follows has the same
        ''' signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Plate_ExportExcel_UniCredit", ReplyAction:="http://tempuri.org/ISolreRel/Plate_ExportExcel_UniCreditResponse")>  _
        Function Plate_ExportExcel_UniCredit(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Plate_ExportExcel_UniCredit", ReplyAction:="http://tempuri.org/ISolreRel/Plate_ExportExcel_UniCreditResponse")>  _
        Function BeginPlate_ExportExcel_UniCredit(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlate_ExportExcel_UniCredit(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same signature as the preceding export; only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Plate_ExportExcel_RBB", ReplyAction:="http://tempuri.org/ISolreRel/Plate_ExportExcel_RBBResponse")>  _
        Function Plate_ExportExcel_RBB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Plate_ExportExcel_RBB", ReplyAction:="http://tempuri.org/ISolreRel/Plate_ExportExcel_RBBResponse")>  _
        Function BeginPlate_ExportExcel_RBB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal MjestoIsplate As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPlate_ExportExcel_RBB(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same four parameters as Elektronski_EPP_XML_ObrJed, with a different Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ISolreRel/Elektronski_EPP_XML", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPP_XMLResponse")>  _
        Function Elektronski_EPP_XML(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' sMessage is only sent from here; read the reply's value through EndElektronski_EPP_XML.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ISolreRel/Elektronski_EPP_XML", ReplyAction:="http://tempuri.org/ISolreRel/Elektronski_EPP_XMLResponse")>  _
        Function BeginElektronski_EPP_XML(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Blocks until the bytes arrive, writes the reply's sMessage, and raises any server fault.
        ''' </summary>
        Function EndElektronski_EPP_XML(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
    End Interface
    
End Namespace
