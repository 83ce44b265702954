' Declares the client-side WCF contract through which the application calls one remote service for
' grid loads, document saves and deletes, price and stock updates, register and shift handling,
' and reports. Each remote operation appears as a blocking method plus a Begin/End pair with the
' same Action, so one proxy serves both calling styles. Begin starts the request, and End, called
' once with Begin's IAsyncResult, returns the reply or throws. Data goes either as one request
' object that returns a reply object, or as positional parameters led by FirmaID that return a
' String, DataSet, Decimal or Integer. Five operations are one-way Subs that return once the
' message is sent. Nothing is stored here; the proxy built over this interface at runtime owns the
' channel.
Imports System
Imports System.Data
Imports System.ServiceModel


Namespace CloudRMServisi
    
    ''' <summary>
    ''' Client side of the cloud service contract. ConfigurationName must equal the contract
    ''' attribute of the client endpoint in the configuration file, because the endpoint is found by
    ''' that string and not by the interface name. Renaming the interface leaves configuration
    ''' working, while editing the string breaks endpoint lookup. Each operation appears three
    ''' times: a synchronous method, a Begin method and an End method. Sync and Begin carry the same
    ''' Action, so they are one operation on the wire, and the server cannot tell which form the
    ''' client used. This file is built from the service metadata, so hand edits are lost when the
    ''' service reference is updated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi.ICloudRMServisi")>  _
    Public Interface ICloudRMServisi
        
        ''' <summary>
        ''' Action and ReplyAction must match the server's strings exactly. The server dispatches on
        ''' Action, so a mismatch makes the call come back as a fault without ever reaching the
        ''' method. XmlSerializerFormat writes the message with XmlSerializer, so operation and
        ''' parameter names become XML element names. Renaming either one changes the message the
        ''' server receives. SupportFaults applies the same serializer to declared faults. No fault
        ''' contract is declared anywhere in this interface, so any service error surfaces as a
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_Datumi_ZaPripremniCjen", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_Datumi_ZaPripremniCjenResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikalInfo_Datumi_ZaPripremniCjen(ByVal request As LineWin.CloudRMServisi.ArtikalInfoCjenikReq) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' The callback may run on a worker thread, or on the calling thread when
        ''' CompletedSynchronously is True. A callback that touches controls has to marshal through
        ''' Control.Invoke. asyncState is handed back unchanged as AsyncState of the returned
        ''' IAsyncResult, which is the usual way to carry the form or row the call belongs to.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_Datumi_ZaPripremniCjen", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_Datumi_ZaPripremniCjenResponse")>  _
        Function BeginArtikalInfo_Datumi_ZaPripremniCjen(ByVal request As LineWin.CloudRMServisi.ArtikalInfoCjenikReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Call End once, with the IAsyncResult from the matching Begin. Called before the reply
        ''' has arrived, it blocks until the reply comes. It is also where a fault, timeout or
        ''' communication error from the call is thrown, not in Begin. End carries no
        ''' OperationContract attribute because WCF pairs it with its Begin by name, so the text
        ''' after End must stay identical to the text after Begin.
        ''' </summary>
        Function EndArtikalInfo_Datumi_ZaPripremniCjen(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' ServisiRequest and ServisiResponse are shared by the seven SkladCijene_Servis operations
        ''' and also by the RadniNalozi, POS_SnimiKasu, POS_SnimiGrupaPrint and MenadzerIsporuka
        ''' operations. Because one request type serves all of them, the compiler cannot catch a
        ''' request filled for one operation and sent to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_KopirajCijene", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_KopirajCijeneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SkladCijene_Servis_KopirajCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Starts SkladCijene_Servis_KopirajCijene without waiting for the reply. The
        ''' ServisiRequest goes out under the same Action as the blocking call, so the server runs
        ''' the identical copy operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_KopirajCijene", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_KopirajCijeneResponse")>  _
        Function BeginSkladCijene_Servis_KopirajCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes the copy started by BeginSkladCijene_Servis_KopirajCijene and yields its
        ''' ServisiResponse. A fault the server raised during the copy is thrown here rather than at
        ''' Begin.
        ''' </summary>
        Function EndSkladCijene_Servis_KopirajCijene(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' The reply is ServisiResponse, unlike ArtikalInfo_Datumi_ZaPripremniCjen, which returns
        ''' ServisiResponseDT. A caller switching between the two has to read a different reply
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_Marza", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_MarzaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SkladCijene_Servis_Marza(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Non-blocking form of SkladCijene_Servis_Marza. The returned IAsyncResult is the only
        ''' handle to this call, so it has to be kept until EndSkladCijene_Servis_Marza is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_Marza", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_MarzaResponse")>  _
        Function BeginSkladCijene_Servis_Marza(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Yields the ServisiResponse of the margin operation. Its return type matches the blocking
        ''' SkladCijene_Servis_Marza, and both forms must keep the same return type to stay one
        ''' operation.
        ''' </summary>
        Function EndSkladCijene_Servis_Marza(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Price-change operation on the shared ServisiRequest. As with the other
        ''' SkladCijene_Servis calls, only the operation chosen tells the server how to read the
        ''' fields filled in the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_PromjenaCijene", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_PromjenaCijeneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SkladCijene_Servis_PromjenaCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of SkladCijene_Servis_PromjenaCijene. The callback and asyncState come after
        ''' the request as the last two parameters, which is the order the asynchronous pattern
        ''' requires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_PromjenaCijene", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_PromjenaCijeneResponse")>  _
        Function BeginSkladCijene_Servis_PromjenaCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse for the price change. Calling it right after Begin blocks
        ''' until the reply arrives, which gives the same wait as the blocking form.
        ''' </summary>
        Function EndSkladCijene_Servis_PromjenaCijene(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Minimum-margin operation, again with ServisiRequest in and ServisiResponse out. Its
        ''' Action differs from that of SkladCijene_Servis_Marza only by Min, so the two strings
        ''' must not be mixed up when edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_MinMarza", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_MinMarzaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SkladCijene_Servis_MinMarza(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of SkladCijene_Servis_MinMarza. One shared callback can serve several
        ''' SkladCijene_Servis Begin calls if each passes distinguishing asyncState, and the
        ''' callback must then call the End that matches that state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_MinMarza", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_MinMarzaResponse")>  _
        Function BeginSkladCijene_Servis_MinMarza(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the minimum-margin ServisiResponse. Passing this call's IAsyncResult to
        ''' EndSkladCijene_Servis_Marza instead compiles, because both End methods take a plain
        ''' IAsyncResult and return ServisiResponse.
        ''' </summary>
        Function EndSkladCijene_Servis_MinMarza(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Atraktivni operation on the shared request and reply. Like the rest of this group it has
        ''' no parameters of its own, so nothing in its signature sets it apart from its neighbours.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_Atraktivni", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_AtraktivniResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SkladCijene_Servis_Atraktivni(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of SkladCijene_Servis_Atraktivni. An exception thrown here comes from
        ''' starting the call on the client side, for example on a closed or faulted channel. Server
        ''' faults wait for End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_Atraktivni", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_AtraktivniResponse")>  _
        Function BeginSkladCijene_Servis_Atraktivni(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse. After End has thrown a communication error, the proxy's
        ''' channel may be left faulted and unusable for later calls on the same proxy.
        ''' </summary>
        Function EndSkladCijene_Servis_Atraktivni(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Like the other SkladCijene_Servis operations, this one has only a request object, so
        ''' every input travels inside ServisiRequest and nothing is checked at the call site.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_AktivirajDeaktiviraj", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_AktivirajDeaktivirajResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SkladCijene_Servis_AktivirajDeaktiviraj(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of SkladCijene_Servis_AktivirajDeaktiviraj. The signature has no separate
        ''' argument, so any choice this operation makes comes from the ServisiRequest fields.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_AktivirajDeaktiviraj", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_AktivirajDeaktivirajResponse")>  _
        Function BeginSkladCijene_Servis_AktivirajDeaktiviraj(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse. If the callback calls End and End throws, the exception is
        ''' raised on the callback's thread and is not seen by the code that called Begin unless it
        ''' is handled there.
        ''' </summary>
        Function EndSkladCijene_Servis_AktivirajDeaktiviraj(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Sperovanje is the last of the seven SkladCijene_Servis operations. All seven share one
        ''' request type, one reply type and the same three-method layout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_Sperovanje", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_SperovanjeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SkladCijene_Servis_Sperovanje(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of SkladCijene_Servis_Sperovanje. The call stays outstanding from here until
        ''' the matching End returns, and the binding's send timeout limits how long that can take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_Sperovanje", ReplyAction:="http://tempuri.org/ICloudRMServisi/SkladCijene_Servis_SperovanjeResponse")>  _
        Function BeginSkladCijene_Servis_Sperovanje(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of SkladCijene_Servis_Sperovanje. If the timeout runs out
        ''' while waiting, it surfaces here as a TimeoutException.
        ''' </summary>
        Function EndSkladCijene_Servis_Sperovanje(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' This is the first of the operations that take plain parameters instead of a request
        ''' object. Each parameter becomes its own element in the message, and FirmaID always comes
        ''' first. Status is Short, range -32,768 to 32,767. A wider value fails in the caller's
        ''' conversion before anything is sent. The result comes back as a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/CD_AzurirajSamoSifru_i_Status", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_AzurirajSamoSifru_i_StatusResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CD_AzurirajSamoSifru_i_Status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short) As String
        
        ''' <summary>
        ''' Begin takes the same four values, followed by the callback and state. Any change to the
        ''' parameter list has to be made to the synchronous form and to Begin together, or they
        ''' stop matching as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/CD_AzurirajSamoSifru_i_Status", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_AzurirajSamoSifru_i_StatusResponse")>  _
        Function BeginCD_AzurirajSamoSifru_i_Status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Yields the String reply for CD_AzurirajSamoSifru_i_Status. A String result can be
        ''' Nothing when the reply carries no value, so code comparing it should allow for that.
        ''' </summary>
        Function EndCD_AzurirajSamoSifru_i_Status(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The parameters are those of CD_AzurirajSamoSifru_i_Status plus NCDogovorena. A Decimal
        ''' crosses as xs:decimal, so digits arrive exactly as sent; for example, 12.345 arrives as
        ''' 12.345 with no binary rounding.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/CD_AzurirajJedanArtikal_Sifra_NC_status", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_AzurirajJedanArtikal_Sifra_NC_statusResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CD_AzurirajJedanArtikal_Sifra_NC_status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal NCDogovorena As Decimal) As String
        
        ''' <summary>
        ''' Begin form of CD_AzurirajJedanArtikal_Sifra_NC_status. NCDogovorena stays fifth, just
        ''' before the callback and asyncState, matching the blocking list position for position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/CD_AzurirajJedanArtikal_Sifra_NC_status", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_AzurirajJedanArtikal_Sifra_NC_statusResponse")>  _
        Function BeginCD_AzurirajJedanArtikal_Sifra_NC_status(ByVal FirmaID As String, ByVal iID As Integer, ByVal Sifra As String, ByVal Status As Short, ByVal NCDogovorena As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply for the price-and-status update. The reply is text only, so any
        ''' success test has to compare or parse that text.
        ''' </summary>
        Function EndCD_AzurirajJedanArtikal_Sifra_NC_status(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' After FirmaID, iId, Sifra and Naziv come five Decimals in a row: NCNeto, PopustPos,
        ''' Marza, VPC and MPC. Swapping any two still compiles and sends silently wrong values, so
        ''' named arguments such as MPC:= protect the order. The lower-case status is also the
        ''' element name on the wire and has to stay as the server expects it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/CD_AzuriranjeJednogArtikla", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_AzuriranjeJednogArtiklaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CD_AzuriranjeJednogArtikla(ByVal FirmaID As String, ByVal iId As Integer, ByVal Sifra As String, ByVal Naziv As String, ByVal NCNeto As Decimal, ByVal PopustPos As Decimal, ByVal Marza As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal status As Short) As String
        
        ''' <summary>
        ''' Begin form of CD_AzuriranjeJednogArtikla with the same ten values followed by the
        ''' callback and state. The five adjacent Decimals sit in a twelve-parameter list, so named
        ''' arguments help even more here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/CD_AzuriranjeJednogArtikla", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_AzuriranjeJednogArtiklaResponse")>  _
        Function BeginCD_AzuriranjeJednogArtikla(ByVal FirmaID As String, ByVal iId As Integer, ByVal Sifra As String, ByVal Naziv As String, ByVal NCNeto As Decimal, ByVal PopustPos As Decimal, ByVal Marza As Decimal, ByVal VPC As Decimal, ByVal MPC As Decimal, ByVal status As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply for the single-article update. The stored Decimal values are
        ''' not returned as values, so a caller that needs them afterwards has to load the article
        ''' again.
        ''' </summary>
        Function EndCD_AzuriranjeJednogArtikla(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The DataSet is sent by value as XML that carries its own schema and rows. The message
        ''' grows with every row, so a large import can exceed the message size limit set on the
        ''' binding. Changes the server makes to the DataSet never flow back into the caller's copy;
        ''' only the returned String comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/CD_Import", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_ImportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function CD_Import(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Dobavljac As String) As String
        
        ''' <summary>
        ''' Begin form of CD_Import. FirmaID, DS and Dobavljac keep the blocking order, with
        ''' Dobavljac last before the callback and asyncState. Both Strings sit on either side of
        ''' the DataSet, so swapping them is caught at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/CD_Import", ReplyAction:="http://tempuri.org/ICloudRMServisi/CD_ImportResponse")>  _
        Function BeginCD_Import(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Dobavljac As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the import's String reply, which is the only feedback from the server about how
        ''' the sent rows were handled.
        ''' </summary>
        Function EndCD_Import(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagID is Integer while locGZ is Short. A value of locGZ above 32,767 cannot be sent
        ''' through this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/OsvjeziNCnaFakturi", ReplyAction:="http://tempuri.org/ICloudRMServisi/OsvjeziNCnaFakturiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function OsvjeziNCnaFakturi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal locGZ As Short) As String
        
        ''' <summary>
        ''' Begin form of OsvjeziNCnaFakturi. locGZ is converted to Short at the call site, so
        ''' CShort(40000), for example, throws OverflowException there and Begin is never entered.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/OsvjeziNCnaFakturi", ReplyAction:="http://tempuri.org/ICloudRMServisi/OsvjeziNCnaFakturiResponse")>  _
        Function BeginOsvjeziNCnaFakturi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal locGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String result of the refresh. The invoice itself is not part of the reply,
        ''' so a caller that displays it has to load it again.
        ''' </summary>
        Function EndOsvjeziNCnaFakturi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' NaSklad and novaVD are adjacent Shorts, so passing them in the wrong order compiles and
        ''' reaches the server unnoticed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PrenesiFakturuNaNovoSkladiste", ReplyAction:="http://tempuri.org/ICloudRMServisi/PrenesiFakturuNaNovoSkladisteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrenesiFakturuNaNovoSkladiste(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSklad As Short, ByVal novaVD As Short) As String
        
        ''' <summary>
        ''' Begin form of PrenesiFakturuNaNovoSkladiste. NaSklad still comes before novaVD, so the
        ''' same risk of swapping the two Shorts applies as in the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PrenesiFakturuNaNovoSkladiste", ReplyAction:="http://tempuri.org/ICloudRMServisi/PrenesiFakturuNaNovoSkladisteResponse")>  _
        Function BeginPrenesiFakturuNaNovoSkladiste(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NaSklad As Short, ByVal novaVD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the transfer to another warehouse. A fault here means the
        ''' server rejected or failed the transfer, and the String is not available.
        ''' </summary>
        Function EndPrenesiFakturuNaNovoSkladiste(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' xNizID travels as a String, not as an Integer ID, and the server receives it exactly as
        ''' the caller formatted it. PromjeniPrimaoca crosses as xs:boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PromjenaPartneraNaDokumentu", ReplyAction:="http://tempuri.org/ICloudRMServisi/PromjenaPartneraNaDokumentuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PromjenaPartneraNaDokumentu(ByVal FirmaID As String, ByVal xNizID As String, ByVal NoviPartner As String, ByVal PromjeniPrimaoca As Boolean) As String
        
        ''' <summary>
        ''' Begin form of PromjenaPartneraNaDokumentu. FirmaID, xNizID and NoviPartner are three
        ''' Strings in a row before the Boolean, and the compiler checks their order in neither
        ''' form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PromjenaPartneraNaDokumentu", ReplyAction:="http://tempuri.org/ICloudRMServisi/PromjenaPartneraNaDokumentuResponse")>  _
        Function BeginPromjenaPartneraNaDokumentu(ByVal FirmaID As String, ByVal xNizID As String, ByVal NoviPartner As String, ByVal PromjeniPrimaoca As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the partner change.
        ''' </summary>
        Function EndPromjenaPartneraNaDokumentu(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ServisiRequestID is the request type for most single-document loads and grids here: the
        ''' normative, work order, tender, shipping and calculation ones. The reply is
        ''' ServisiResponseDT.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/LoadZavisniTrosak", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadZavisniTrosakResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadZavisniTrosak(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of LoadZavisniTrosak. The ServisiRequestID passed here is the same type used
        ''' by many loads in this contract, so the operation chosen is what decides which data comes
        ''' back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/LoadZavisniTrosak", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadZavisniTrosakResponse")>  _
        Function BeginLoadZavisniTrosak(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT for the cost load. It is the same reply type as the grid
        ''' loads, so one reading routine can handle several of them.
        ''' </summary>
        Function EndLoadZavisniTrosak(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' RobnoPopulateRequest is shared with PopulateGridNivInvZag, Tenderi_PopulateGridZag and
        ''' PopulateGridRNServisiZag. All four header grids take the same request shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridOstaliZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridOstaliZag. A RobnoPopulateRequest prepared for one header grid
        ''' can be passed to any of the other three header grids that share it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliZagResponse")>  _
        Function BeginPopulateGridOstaliZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the header grid as a ServisiResponseDT. Code that binds it to a control from the
        ''' callback has to marshal to the UI thread first.
        ''' </summary>
        Function EndPopulateGridOstaliZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' This is the item-level counterpart of PopulateGridOstaliZag. It takes ServisiRequestID
        ''' rather than RobnoPopulateRequest, so the two calls cannot share one request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridOstaliSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridOstaliSta, taking ServisiRequestID. Loading headers and then
        ''' items needs two request objects of different types, built one after the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridOstaliStaResponse")>  _
        Function BeginPopulateGridOstaliSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the item grid as a ServisiResponseDT.
        ''' </summary>
        Function EndPopulateGridOstaliSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Header grid that shares RobnoPopulateRequest with PopulateGridOstaliZag. The two differ
        ''' only in the operation called, so the same filled request yields a different grid from
        ''' each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNivInvZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNivInvZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNivInvZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridNivInvZag. It keeps RobnoPopulateRequest as its single
        ''' payload, followed by the callback and state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNivInvZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNivInvZagResponse")>  _
        Function BeginPopulateGridNivInvZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT for that header grid. A mismatch between this return type
        ''' and the blocking one would stop WCF from treating the pair as one operation.
        ''' </summary>
        Function EndPopulateGridNivInvZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' ServisiRequest5 is used only by this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/StanjeSaldoArtiklaNaSkladistu", ReplyAction:="http://tempuri.org/ICloudRMServisi/StanjeSaldoArtiklaNaSkladistuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StanjeSaldoArtiklaNaSkladistu(ByVal request As LineWin.CloudRMServisi.ServisiRequest5) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of StanjeSaldoArtiklaNaSkladistu. ServisiRequest5 belongs to this operation
        ''' alone, so a request object built for another call cannot be reused here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/StanjeSaldoArtiklaNaSkladistu", ReplyAction:="http://tempuri.org/ICloudRMServisi/StanjeSaldoArtiklaNaSkladistuResponse")>  _
        Function BeginStanjeSaldoArtiklaNaSkladistu(ByVal request As LineWin.CloudRMServisi.ServisiRequest5, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the stock balance as a ServisiResponseDT. The balance arrives in the reply
        ''' object's table and not as a number.
        ''' </summary>
        Function EndStanjeSaldoArtiklaNaSkladistu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' NaDan crosses as xs:dateTime, and the Kind of the Date decides what is written: Local
        ''' adds the machine's UTC offset, Utc adds Z, and Unspecified adds nothing. The same
        ''' calendar day can therefore reach the server with different offsets from machines in
        ''' different time zones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Inventure_SpajanjeSifriAzuriranjeStanja", ReplyAction:="http://tempuri.org/ICloudRMServisi/Inventure_SpajanjeSifriAzuriranjeStanjaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventure_SpajanjeSifriAzuriranjeStanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date) As String
        
        ''' <summary>
        ''' Begin form of Inventure_SpajanjeSifriAzuriranjeStanja. The Date Kind rule for NaDan
        ''' applies here too, because Begin writes the same message as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Inventure_SpajanjeSifriAzuriranjeStanja", ReplyAction:="http://tempuri.org/ICloudRMServisi/Inventure_SpajanjeSifriAzuriranjeStanjaResponse")>  _
        Function BeginInventure_SpajanjeSifriAzuriranjeStanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the merge-and-update step. Because this signature equals
        ''' that of Inventure_DodavanjeKnjigovodstvenihSifri, check the operation name when editing
        ''' the call.
        ''' </summary>
        Function EndInventure_SpajanjeSifriAzuriranjeStanja(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The parameter list is identical to Inventure_SpajanjeSifriAzuriranjeStanja: FirmaID,
        ''' ZagID, Skladiste, VS and NaDan. Calling one where the other was meant compiles without
        ''' complaint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Inventure_DodavanjeKnjigovodstvenihSifri", ReplyAction:="http://tempuri.org/ICloudRMServisi/Inventure_DodavanjeKnjigovodstvenihSifriResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventure_DodavanjeKnjigovodstvenihSifri(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date) As String
        
        ''' <summary>
        ''' Begin form of Inventure_DodavanjeKnjigovodstvenihSifri. Skladiste and VS are adjacent
        ''' Shorts, so their order is also unchecked in this form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Inventure_DodavanjeKnjigovodstvenihSifri", ReplyAction:="http://tempuri.org/ICloudRMServisi/Inventure_DodavanjeKnjigovodstvenihSifriResponse")>  _
        Function BeginInventure_DodavanjeKnjigovodstvenihSifri(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of adding the book codes.
        ''' </summary>
        Function EndInventure_DodavanjeKnjigovodstvenihSifri(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' This is the header half of a header/item pair, like PopulateGridNormativiSta, which
        ''' follows. Both take ServisiRequestID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNormativiZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridNormativiZag. The header grid is requested with
        ''' ServisiRequestID, unlike the Ostali and NivInv header grids, which use
        ''' RobnoPopulateRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiZagResponse")>  _
        Function BeginPopulateGridNormativiZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the normative header grid as a ServisiResponseDT.
        ''' </summary>
        Function EndPopulateGridNormativiZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Item half of the normative grid pair. It takes the same ServisiRequestID type as the
        ''' header half, so a single request object can in principle serve both calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNormativiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridNormativiSta. When headers and items are loaded
        ''' asynchronously, the two replies can come back in either order, so code that needs the
        ''' header first should wait for its End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNormativiStaResponse")>  _
        Function BeginPopulateGridNormativiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the normative item grid as a ServisiResponseDT.
        ''' </summary>
        Function EndPopulateGridNormativiSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' DeleteZagNorm takes plain FirmaID and id and returns a String. Its item-level
        ''' counterpart DeleteStaNorm takes ServisiRequest2 and returns its own reply type, so the
        ''' two deletes are called and read differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/DeleteZagNorm", ReplyAction:="http://tempuri.org/ICloudRMServisi/DeleteZagNormResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteZagNorm(ByVal FirmaID As String, ByVal id As Integer) As String
        
        ''' <summary>
        ''' Begin form of DeleteZagNorm. id is an Integer, so any value in the Integer range reaches
        ''' the server, and the server decides what an unknown id means.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/DeleteZagNorm", ReplyAction:="http://tempuri.org/ICloudRMServisi/DeleteZagNormResponse")>  _
        Function BeginDeleteZagNorm(ByVal FirmaID As String, ByVal id As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the header delete. Compare this with EndDeleteStaNorm, whose
        ''' reply is read from DeleteStaNormResponse.
        ''' </summary>
        Function EndDeleteZagNorm(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DeleteStaNormResponse is used by no other operation. Code reading other replies cannot
        ''' be reused here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/DeleteStaNorm", ReplyAction:="http://tempuri.org/ICloudRMServisi/DeleteStaNormResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteStaNorm(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.DeleteStaNormResponse
        
        ''' <summary>
        ''' Begin form of DeleteStaNorm. ServisiRequest2 is shared with six other operations, so a
        ''' request built for a grid load is also accepted by this delete at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/DeleteStaNorm", ReplyAction:="http://tempuri.org/ICloudRMServisi/DeleteStaNormResponse")>  _
        Function BeginDeleteStaNorm(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DeleteStaNormResponse, the only reply of that type in the contract.
        ''' </summary>
        Function EndDeleteStaNorm(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.DeleteStaNormResponse
        
        ''' <summary>
        ''' SnimiZagRequest and SnimiResponse serve both normative saves and both tender saves. The
        ''' header save and the item save take the same request type, so the compiler does not stop
        ''' one being sent to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SnimiZagNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/SnimiZagNormativiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SnimiZagNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' Begin form of SnimiZagNormativi. The SnimiZagRequest passed here could equally be sent
        ''' to the item save or to the tender saves without a compile error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SnimiZagNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/SnimiZagNormativiResponse")>  _
        Function BeginSnimiZagNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the SnimiResponse of the header save. This is the reply type shared by both
        ''' normative saves and both tender saves.
        ''' </summary>
        Function EndSnimiZagNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' This takes SnimiZagRequest even though it saves items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SnimiStaNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' Begin form of SnimiStaNormativi, still taking SnimiZagRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativiResponse")>  _
        Function BeginSnimiStaNormativi(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the SnimiResponse of the item save. The reply type does not show whether a
        ''' header or an item was saved, so the caller has to track which End it called.
        ''' </summary>
        Function EndSnimiStaNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' stariID and noviZagID are both Integer, and stariID comes first. Swapping them compiles
        ''' and sends.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativiPrekoCopy", ReplyAction:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativiPrekoCopyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SnimiStaNormativiPrekoCopy(ByVal FirmaID As String, ByVal stariID As Integer, ByVal noviZagID As Integer) As String
        
        ''' <summary>
        ''' Begin form of SnimiStaNormativiPrekoCopy. stariID and noviZagID keep their order, so a
        ''' named call such as noviZagID:=x protects this form as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativiPrekoCopy", ReplyAction:="http://tempuri.org/ICloudRMServisi/SnimiStaNormativiPrekoCopyResponse")>  _
        Function BeginSnimiStaNormativiPrekoCopy(ByVal FirmaID As String, ByVal stariID As Integer, ByVal noviZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the copy. Only text comes back, so the new items have to be
        ''' loaded separately, for example through LoadStaNormativi.
        ''' </summary>
        Function EndSnimiStaNormativiPrekoCopy(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' LoadZagNormativi and LoadStaNormativi both return ServisiResponseDT from
        ''' ServisiRequestID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/LoadZagNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadZagNormativiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadZagNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of LoadZagNormativi. It loads one normative header, unlike
        ''' PopulateGridNormativiZag, which fills a grid, even though both take ServisiRequestID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/LoadZagNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadZagNormativiResponse")>  _
        Function BeginLoadZagNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the header as a ServisiResponseDT.
        ''' </summary>
        Function EndLoadZagNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Loads normative items through the same ServisiRequestID and ServisiResponseDT pair as
        ''' the header load.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/LoadStaNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadStaNormativiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadStaNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of LoadStaNormativi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/LoadStaNormativi", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadStaNormativiResponse")>  _
        Function BeginLoadStaNormativi(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the normative items as a ServisiResponseDT.
        ''' </summary>
        Function EndLoadStaNormativi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' The reply is ServisiResponseDS, not ServisiResponseDT, so the result has to be read from
        ''' that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Rascjep_PopulateGridManuelni", ReplyAction:="http://tempuri.org/ICloudRMServisi/Rascjep_PopulateGridManuelniResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rascjep_PopulateGridManuelni(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' Begin form of Rascjep_PopulateGridManuelni. The request type is ServisiRequestID even
        ''' though the reply is the DataSet-based ServisiResponseDS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Rascjep_PopulateGridManuelni", ReplyAction:="http://tempuri.org/ICloudRMServisi/Rascjep_PopulateGridManuelniResponse")>  _
        Function BeginRascjep_PopulateGridManuelni(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns ServisiResponseDS. Code written for ServisiResponseDT replies will not compile
        ''' against it, which catches a mix-up early.
        ''' </summary>
        Function EndRascjep_PopulateGridManuelni(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' This takes ServisiRequestID and returns ServisiResponseDT, like the normative loads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Normativi_TipviZaMRU", ReplyAction:="http://tempuri.org/ICloudRMServisi/Normativi_TipviZaMRUResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Normativi_TipviZaMRU(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of Normativi_TipviZaMRU.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Normativi_TipviZaMRU", ReplyAction:="http://tempuri.org/ICloudRMServisi/Normativi_TipviZaMRUResponse")>  _
        Function BeginNormativi_TipviZaMRU(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT of that lookup. As with the other loads, the callback has
        ''' to marshal before touching a grid.
        ''' </summary>
        Function EndNormativi_TipviZaMRU(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' ServisiPriRascjepi is used only here, and the reply is the shared ServisiResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Rascjep_PoPrijenosnici", ReplyAction:="http://tempuri.org/ICloudRMServisi/Rascjep_PoPrijenosniciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rascjep_PoPrijenosnici(ByVal request As LineWin.CloudRMServisi.ServisiPriRascjepi) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Rascjep_PoPrijenosnici. ServisiPriRascjepi is built only for this call, so
        ''' the compiler stops a generic ServisiRequest from being passed here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Rascjep_PoPrijenosnici", ReplyAction:="http://tempuri.org/ICloudRMServisi/Rascjep_PoPrijenosniciResponse")>  _
        Function BeginRascjep_PoPrijenosnici(ByVal request As LineWin.CloudRMServisi.ServisiPriRascjepi, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the shared ServisiResponse.
        ''' </summary>
        Function EndRascjep_PoPrijenosnici(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' ServisiRequestSaDatum is used only here. Any date it carries is subject to the same Kind
        ''' rule as NaDan in Inventure_SpajanjeSifriAzuriranjeStanja.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Rascjep_OstaliPoDefiniciji", ReplyAction:="http://tempuri.org/ICloudRMServisi/Rascjep_OstaliPoDefinicijiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rascjep_OstaliPoDefiniciji(ByVal request As LineWin.CloudRMServisi.ServisiRequestSaDatum) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Rascjep_OstaliPoDefiniciji. Its request type, ServisiRequestSaDatum, is
        ''' separate from that of Rascjep_PoPrijenosnici, so the two split operations cannot share a
        ''' request object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Rascjep_OstaliPoDefiniciji", ReplyAction:="http://tempuri.org/ICloudRMServisi/Rascjep_OstaliPoDefinicijiResponse")>  _
        Function BeginRascjep_OstaliPoDefiniciji(ByVal request As LineWin.CloudRMServisi.ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of the split by definition.
        ''' </summary>
        Function EndRascjep_OstaliPoDefiniciji(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' LoadZagRN returns ServisiResponseDS, while LoadZagNormativi returns ServisiResponseDT.
        ''' The two loads are read differently even though both take ServisiRequestID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/LoadZagRN", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadZagRNResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function LoadZagRN(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' Begin form of LoadZagRN.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/LoadZagRN", ReplyAction:="http://tempuri.org/ICloudRMServisi/LoadZagRNResponse")>  _
        Function BeginLoadZagRN(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the work-order header as a ServisiResponseDS. LoadZagNormativi uses
        ''' ServisiResponseDT instead, so reading code written for one does not fit the other.
        ''' </summary>
        Function EndLoadZagRN(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' This grid takes ServisiRequestID, while the two RadniNalozi actions after it take the
        ''' shared ServisiRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RadniNalog_GridCijepanjeNaloga", ReplyAction:="http://tempuri.org/ICloudRMServisi/RadniNalog_GridCijepanjeNalogaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalog_GridCijepanjeNaloga(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of RadniNalog_GridCijepanjeNaloga. The grid request uses ServisiRequestID, so
        ''' it cannot be handed on unchanged to the split action that follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RadniNalog_GridCijepanjeNaloga", ReplyAction:="http://tempuri.org/ICloudRMServisi/RadniNalog_GridCijepanjeNalogaResponse")>  _
        Function BeginRadniNalog_GridCijepanjeNaloga(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the split grid as a ServisiResponseDT.
        ''' </summary>
        Function EndRadniNalog_GridCijepanjeNaloga(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' RadniNalozi_CijepanjePostojeceg and RadniNalozi_RasporedMaterijala have identical
        ''' request and reply types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RadniNalozi_CijepanjePostojeceg", ReplyAction:="http://tempuri.org/ICloudRMServisi/RadniNalozi_CijepanjePostojecegResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_CijepanjePostojeceg(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of RadniNalozi_CijepanjePostojeceg. It takes the shared ServisiRequest, the
        ''' same type as the SkladCijene_Servis operations, so those requests are also accepted here
        ''' at compile time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RadniNalozi_CijepanjePostojeceg", ReplyAction:="http://tempuri.org/ICloudRMServisi/RadniNalozi_CijepanjePostojecegResponse")>  _
        Function BeginRadniNalozi_CijepanjePostojeceg(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of the split.
        ''' </summary>
        Function EndRadniNalozi_CijepanjePostojeceg(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Material allocation on the shared ServisiRequest. Its signature equals that of
        ''' RadniNalozi_CijepanjePostojeceg, so only the operation name separates them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RadniNalozi_RasporedMaterijala", ReplyAction:="http://tempuri.org/ICloudRMServisi/RadniNalozi_RasporedMaterijalaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_RasporedMaterijala(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of RadniNalozi_RasporedMaterijala.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RadniNalozi_RasporedMaterijala", ReplyAction:="http://tempuri.org/ICloudRMServisi/RadniNalozi_RasporedMaterijalaResponse")>  _
        Function BeginRadniNalozi_RasporedMaterijala(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of the allocation.
        ''' </summary>
        Function EndRadniNalozi_RasporedMaterijala(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' ServisiRequest4 is used only by this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridPomocneEvidencije", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridPomocneEvidencijeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridPomocneEvidencije(ByVal request As LineWin.CloudRMServisi.ServisiRequest4) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridPomocneEvidencije. Its request type, ServisiRequest4, is not
        ''' used anywhere else.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridPomocneEvidencije", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridPomocneEvidencijeResponse")>  _
        Function BeginPopulateGridPomocneEvidencije(ByVal request As LineWin.CloudRMServisi.ServisiRequest4, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the auxiliary-records grid as a ServisiResponseDT.
        ''' </summary>
        Function EndPopulateGridPomocneEvidencije(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' otacZagID is Integer and Vrsta is Short. The result comes back as a String, and any
        ''' error comes back as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PRI_RasporedZavisnihTroskova", ReplyAction:="http://tempuri.org/ICloudRMServisi/PRI_RasporedZavisnihTroskovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PRI_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal otacZagID As Integer, ByVal Vrsta As Short) As String
        
        ''' <summary>
        ''' Begin form of PRI_RasporedZavisnihTroskova. Vrsta is Short, so a value above 32,767
        ''' fails conversion before Begin runs, while otacZagID accepts the full Integer range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PRI_RasporedZavisnihTroskova", ReplyAction:="http://tempuri.org/ICloudRMServisi/PRI_RasporedZavisnihTroskovaResponse")>  _
        Function BeginPRI_RasporedZavisnihTroskova(ByVal FirmaID As String, ByVal otacZagID As Integer, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the cost allocation. A fault raised during the allocation is
        ''' thrown here, on whichever thread calls End.
        ''' </summary>
        Function EndPRI_RasporedZavisnihTroskova(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' PrijenosniceReportsReq is used only here, and the reply is ServisiResponseDS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PRI_PrintIzvjestaje", ReplyAction:="http://tempuri.org/ICloudRMServisi/PRI_PrintIzvjestajeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PRI_PrintIzvjestaje(ByVal request As LineWin.CloudRMServisi.PrijenosniceReportsReq) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' Begin form of PRI_PrintIzvjestaje. Report data can be large, so the reply message may
        ''' reach the binding's size limit and fail at End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PRI_PrintIzvjestaje", ReplyAction:="http://tempuri.org/ICloudRMServisi/PRI_PrintIzvjestajeResponse")>  _
        Function BeginPRI_PrintIzvjestaje(ByVal request As LineWin.CloudRMServisi.PrijenosniceReportsReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the report data as a ServisiResponseDS, the DataSet-based reply type.
        ''' </summary>
        Function EndPRI_PrintIzvjestaje(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' This operation has its own request and reply types, named after the operation, and so
        ''' does the CSV variant that follows. The two are not interchangeable even though their
        ''' names differ only by CSV.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracija", ReplyAction:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracijaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Servisi_ExportDeklaracija(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaResponse
        
        ''' <summary>
        ''' Begin form of Servisi_ExportDeklaracija. The request type must be
        ''' Servisi_ExportDeklaracijaRequest; a CSV request will not compile here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracija", ReplyAction:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracijaResponse")>  _
        Function BeginServisi_ExportDeklaracija(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns Servisi_ExportDeklaracijaResponse, which is read differently from the CSV
        ''' variant's reply.
        ''' </summary>
        Function EndServisi_ExportDeklaracija(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaResponse
        
        ''' <summary>
        ''' CSV variant of the declaration export, with its own request and reply types named after
        ''' the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracijaCSV", ReplyAction:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracijaCSVResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Servisi_ExportDeklaracijaCSV(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVResponse
        
        ''' <summary>
        ''' Begin form of Servisi_ExportDeklaracijaCSV.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracijaCSV", ReplyAction:="http://tempuri.org/ICloudRMServisi/Servisi_ExportDeklaracijaCSVResponse")>  _
        Function BeginServisi_ExportDeklaracijaCSV(ByVal request As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns Servisi_ExportDeklaracijaCSVResponse.
        ''' </summary>
        Function EndServisi_ExportDeklaracijaCSV(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.Servisi_ExportDeklaracijaCSVResponse
        
        ''' <summary>
        ''' The reply is a bare DataSet rather than one of the Servisi reply types. naDan follows
        ''' the Date Kind rule described at Inventure_SpajanjeSifriAzuriranjeStanja.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal FirmaID As String, ByVal zaSifru As String, ByVal naDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia. zaSifru is a String code and
        ''' naDan comes last before the callback, keeping the blocking order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaResponse")>  _
        Function BeginArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal FirmaID As String, ByVal zaSifru As String, ByVal naDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the bare DataSet. Its tables and columns are whatever the server sends, and no
        ''' wrapper type describes them.
        ''' </summary>
        Function EndArtikalInfo_ProdajaNabavkaMjeseci_Selrenia(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ServisiRequest14 is shared with ProdajaArtiklaInfo. Both return ServisiResponseDT, so
        ''' the only difference at the call site is the operation called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikalInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of ArtikalInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoResponse")>  _
        Function BeginArtikalInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the article information as a ServisiResponseDT. EndProdajaArtiklaInfo has the
        ''' same return type, so passing the wrong IAsyncResult between them compiles.
        ''' </summary>
        Function EndArtikalInfo(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' ServisiRequest15 is used only here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_Datumi", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_DatumiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikalInfo_Datumi(ByVal request As LineWin.CloudRMServisi.ServisiRequest15) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of ArtikalInfo_Datumi. ServisiRequest15 separates it from
        ''' ArtikalInfo_Datumi_ZaPripremniCjen, which takes ArtikalInfoCjenikReq.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_Datumi", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfo_DatumiResponse")>  _
        Function BeginArtikalInfo_Datumi(ByVal request As LineWin.CloudRMServisi.ServisiRequest15, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT with the date-based article information.
        ''' </summary>
        Function EndArtikalInfo_Datumi(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' ArtikalInfoPLUReq is used only here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfoPoDokumentu", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoPoDokumentuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikalInfoPoDokumentu(ByVal request As LineWin.CloudRMServisi.ArtikalInfoPLUReq) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of ArtikalInfoPoDokumentu, taking ArtikalInfoPLUReq.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfoPoDokumentu", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoPoDokumentuResponse")>  _
        Function BeginArtikalInfoPoDokumentu(ByVal request As LineWin.CloudRMServisi.ArtikalInfoPLUReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the per-document article information as a ServisiResponseDT.
        ''' </summary>
        Function EndArtikalInfoPoDokumentu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Juzer is a Guid and crosses as a string in the standard hyphenated form. Being a value
        ''' type, it can never be sent as Nothing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfoEMI", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoEMIResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikalInfoEMI(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of ArtikalInfoEMI. Guid.Empty is a valid value and is sent like any other
        ''' Guid, so an unset Juzer still reaches the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfoEMI", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoEMIResponse")>  _
        Function BeginArtikalInfoEMI(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns a bare DataSet.
        ''' </summary>
        Function EndArtikalInfoEMI(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ServisiRequest2 is shared with DeleteStaNorm, RM_Lista_Partnera, RM_Lista_Primalaca and
        ''' the three PopulateGridRN operations for services and vehicles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfoNabavka", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoNabavkaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikalInfoNabavka(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of ArtikalInfoNabavka. A ServisiRequest2 filled for a partner list compiles
        ''' here too, because all seven users share the type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ArtikalInfoNabavka", ReplyAction:="http://tempuri.org/ICloudRMServisi/ArtikalInfoNabavkaResponse")>  _
        Function BeginArtikalInfoNabavka(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the purchasing information as a ServisiResponseDT.
        ''' </summary>
        Function EndArtikalInfoNabavka(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' sMessage is ByRef, so it travels both ways. The current value is sent, and the server's
        ''' value replaces it when the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_RobnoVN", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_RobnoVNResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNaloga_RobnoVN(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' In the asynchronous form the ByRef sMessage is only sent. The variable passed here is
        ''' not updated; the returned text appears in End's sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_RobnoVN", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_RobnoVNResponse")>  _
        Function BeginPopulateGridNaloga_RobnoVN(ByVal FirmaID As String, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult because WCF requires the IAsyncResult to be the
        ''' last parameter of End. Moving it makes the contract fail validation when the proxy is
        ''' created.
        ''' </summary>
        Function EndPopulateGridNaloga_RobnoVN(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Unlike PopulateGridNaloga_RobnoVN, this has no sMessage. Any problem here surfaces only
        ''' as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_Nalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_NaloziResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridNaloga_Nalozi(ByVal FirmaID As String, ByVal VN As String, ByVal Period As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of PopulateGridNaloga_Nalozi. VN comes before Period here, while
        ''' PopulateGridNaloga_RobnoVN has Period second and no VN, so the String positions differ
        ''' between the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_Nalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridNaloga_NaloziResponse")>  _
        Function BeginPopulateGridNaloga_Nalozi(ByVal FirmaID As String, ByVal VN As String, ByVal Period As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the orders grid as a bare DataSet.
        ''' </summary>
        Function EndPopulateGridNaloga_Nalozi(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This takes the same ServisiRequest14 as ArtikalInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/ProdajaArtiklaInfo", ReplyAction:="http://tempuri.org/ICloudRMServisi/ProdajaArtiklaInfoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ProdajaArtiklaInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of ProdajaArtiklaInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/ProdajaArtiklaInfo", ReplyAction:="http://tempuri.org/ICloudRMServisi/ProdajaArtiklaInfoResponse")>  _
        Function BeginProdajaArtiklaInfo(ByVal request As LineWin.CloudRMServisi.ServisiRequest14, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the sales information as a ServisiResponseDT.
        ''' </summary>
        Function EndProdajaArtiklaInfo(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' PovratNaloga_Grid and PovratNaloga_Povrat share ServisiPovratReq, so one request object
        ''' can feed the grid and then the action. The grid returns ServisiResponseDT and the action
        ''' returns ServisiResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PovratNaloga_Grid", ReplyAction:="http://tempuri.org/ICloudRMServisi/PovratNaloga_GridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PovratNaloga_Grid(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PovratNaloga_Grid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PovratNaloga_Grid", ReplyAction:="http://tempuri.org/ICloudRMServisi/PovratNaloga_GridResponse")>  _
        Function BeginPovratNaloga_Grid(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the return grid as a ServisiResponseDT. A caller then passes the same
        ''' ServisiPovratReq to PovratNaloga_Povrat to perform the action.
        ''' </summary>
        Function EndPovratNaloga_Grid(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Action half of the return pair, taking the same ServisiPovratReq as the grid but
        ''' replying with ServisiResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PovratNaloga_Povrat", ReplyAction:="http://tempuri.org/ICloudRMServisi/PovratNaloga_PovratResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PovratNaloga_Povrat(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of PovratNaloga_Povrat.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PovratNaloga_Povrat", ReplyAction:="http://tempuri.org/ICloudRMServisi/PovratNaloga_PovratResponse")>  _
        Function BeginPovratNaloga_Povrat(ByVal request As LineWin.CloudRMServisi.ServisiPovratReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of the return action. The server confirms or rejects the
        ''' return only here, so the caller must reach End before treating the return as done.
        ''' </summary>
        Function EndPovratNaloga_Povrat(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' RM_Lista_Partnera and RM_Lista_Primalaca have identical signatures and differ only in
        ''' the operation called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RM_Lista_Partnera", ReplyAction:="http://tempuri.org/ICloudRMServisi/RM_Lista_PartneraResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_Lista_Partnera(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of RM_Lista_Partnera.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RM_Lista_Partnera", ReplyAction:="http://tempuri.org/ICloudRMServisi/RM_Lista_PartneraResponse")>  _
        Function BeginRM_Lista_Partnera(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the partner list as a ServisiResponseDT.
        ''' </summary>
        Function EndRM_Lista_Partnera(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Recipient list with the same signature as RM_Lista_Partnera.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RM_Lista_Primalaca", ReplyAction:="http://tempuri.org/ICloudRMServisi/RM_Lista_PrimalacaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_Lista_Primalaca(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of RM_Lista_Primalaca.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RM_Lista_Primalaca", ReplyAction:="http://tempuri.org/ICloudRMServisi/RM_Lista_PrimalacaResponse")>  _
        Function BeginRM_Lista_Primalaca(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the recipient list as a ServisiResponseDT. The caller cannot tell from the type
        ''' whether partners or recipients came back.
        ''' </summary>
        Function EndRM_Lista_Primalaca(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' The three PopulateGridRN operations for services and vehicles all take ServisiRequest2
        ''' and return ServisiResponseDT.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisaZaServise", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisaZaServiseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRNServisaZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridRNServisaZaServise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisaZaServise", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisaZaServiseResponse")>  _
        Function BeginPopulateGridRNServisaZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT grid.
        ''' </summary>
        Function EndPopulateGridRNServisaZaServise(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Second of the three ServisiRequest2 work-order grids. Its name differs from
        ''' PopulateGridRNServisaZaServise by only a few letters, so check the name when copying
        ''' calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaServise", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaServiseResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRNZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridRNZaServise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaServise", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaServiseResponse")>  _
        Function BeginPopulateGridRNZaServise(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT grid.
        ''' </summary>
        Function EndPopulateGridRNZaServise(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Third of the three ServisiRequest2 work-order grids.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaVozila", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaVozilaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRNZaVozila(ByVal request As LineWin.CloudRMServisi.ServisiRequest2) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridRNZaVozila.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaVozila", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNZaVozilaResponse")>  _
        Function BeginPopulateGridRNZaVozila(ByVal request As LineWin.CloudRMServisi.ServisiRequest2, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT grid.
        ''' </summary>
        Function EndPopulateGridRNZaVozila(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Five Prijenosnice operations take PrijenosniceRequest and return ServisiResponse: this
        ''' one, PraznjenjePolaznogSkladista, PravljenjeOdKalkulacije, PravljenjeOdInventure and
        ''' PravljenjeOdRadnihNaloga. A request filled for one is accepted by the others at compile
        ''' time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_DonosNedostajucihKolicina", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_DonosNedostajucihKolicinaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_DonosNedostajucihKolicina(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Prijenosnice_DonosNedostajucihKolicina. Any of the five
        ''' PrijenosniceRequest operations would accept the same request object here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_DonosNedostajucihKolicina", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_DonosNedostajucihKolicinaResponse")>  _
        Function BeginPrijenosnice_DonosNedostajucihKolicina(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse. Because five operations share this reply type, the response
        ''' alone does not tell which transfer action produced it.
        ''' </summary>
        Function EndPrijenosnice_DonosNedostajucihKolicina(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Transfer action on PrijenosniceRequest with a ServisiResponse reply, the second of the
        ''' five.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PraznjenjePolaznogSkladista", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PraznjenjePolaznogSkladistaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_PraznjenjePolaznogSkladista(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Prijenosnice_PraznjenjePolaznogSkladista.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PraznjenjePolaznogSkladista", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PraznjenjePolaznogSkladistaResponse")>  _
        Function BeginPrijenosnice_PraznjenjePolaznogSkladista(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of that transfer action.
        ''' </summary>
        Function EndPrijenosnice_PraznjenjePolaznogSkladista(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Third PrijenosniceRequest action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdKalkulacije", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdKalkulacijeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_PravljenjeOdKalkulacije(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Prijenosnice_PravljenjeOdKalkulacije.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdKalkulacije", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdKalkulacijeResponse")>  _
        Function BeginPrijenosnice_PravljenjeOdKalkulacije(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse.
        ''' </summary>
        Function EndPrijenosnice_PravljenjeOdKalkulacije(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Fourth PrijenosniceRequest action, with a signature identical to the three before it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdInventure", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdInventureResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_PravljenjeOdInventure(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Prijenosnice_PravljenjeOdInventure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdInventure", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdInventureResponse")>  _
        Function BeginPrijenosnice_PravljenjeOdInventure(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse.
        ''' </summary>
        Function EndPrijenosnice_PravljenjeOdInventure(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' The operation name is part of the Action and of the message element names, so it must
        ''' stay spelled exactly as the server publishes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateKalkulacijeZaSerivs", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateKalkulacijeZaSerivsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_PopulateKalkulacijeZaSerivs(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of Prijenosnice_PopulateKalkulacijeZaSerivs. It uses the same spelling as the
        ''' blocking method, since the text after Begin and End has to match it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateKalkulacijeZaSerivs", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateKalkulacijeZaSerivsResponse")>  _
        Function BeginPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT grid of calculations.
        ''' </summary>
        Function EndPrijenosnice_PopulateKalkulacijeZaSerivs(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' This is one of three grid loads here that take ServisiRequestID and return
        ''' ServisiResponseDT.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PomocniDokumenti_PopulateZaCjenovnikServis", ReplyAction:="http://tempuri.org/ICloudRMServisi/PomocniDokumenti_PopulateZaCjenovnikServisResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomocniDokumenti_PopulateZaCjenovnikServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PomocniDokumenti_PopulateZaCjenovnikServis.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PomocniDokumenti_PopulateZaCjenovnikServis", ReplyAction:="http://tempuri.org/ICloudRMServisi/PomocniDokumenti_PopulateZaCjenovnikServisResponse")>  _
        Function BeginPomocniDokumenti_PopulateZaCjenovnikServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT grid.
        ''' </summary>
        Function EndPomocniDokumenti_PopulateZaCjenovnikServis(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Second of the three ServisiRequestID grid loads in this group. It pairs naturally with
        ''' Prijenosnice_PravljenjeOdInventure, although the request types differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateInventureZaServis", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateInventureZaServisResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_PopulateInventureZaServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of Prijenosnice_PopulateInventureZaServis.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateInventureZaServis", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PopulateInventureZaServisResponse")>  _
        Function BeginPrijenosnice_PopulateInventureZaServis(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT grid.
        ''' </summary>
        Function EndPrijenosnice_PopulateInventureZaServis(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Fifth and last PrijenosniceRequest action. Its declaration sits apart from the other
        ''' four, but its signature is the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdRadnihNaloga", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdRadnihNalogaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_PravljenjeOdRadnihNaloga(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Prijenosnice_PravljenjeOdRadnihNaloga.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdRadnihNaloga", ReplyAction:="http://tempuri.org/ICloudRMServisi/Prijenosnice_PravljenjeOdRadnihNalogaResponse")>  _
        Function BeginPrijenosnice_PravljenjeOdRadnihNaloga(ByVal request As LineWin.CloudRMServisi.PrijenosniceRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of creating from work orders.
        ''' </summary>
        Function EndPrijenosnice_PravljenjeOdRadnihNaloga(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' POSKasaRequest is shared by POS_LoadKasu, POS_ReklamiraniPrekoBF, POS_LoadStolova and
        ''' POS_GridNarudzbiZaSto.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_LoadKasu", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_LoadKasuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_LoadKasu(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of POS_LoadKasu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_LoadKasu", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_LoadKasuResponse")>  _
        Function BeginPOS_LoadKasu(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the register data as a ServisiResponseDT. Saving goes through POS_SnimiKasu with
        ''' a different request type, so the loaded data has to be moved into a ServisiRequest
        ''' before it is saved.
        ''' </summary>
        Function EndPOS_LoadKasu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Saving a register goes through the generic ServisiRequest, not through POSKasaRequest as
        ''' loading does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_SnimiKasu", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_SnimiKasuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_SnimiKasu(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of POS_SnimiKasu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_SnimiKasu", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_SnimiKasuResponse")>  _
        Function BeginPOS_SnimiKasu(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of the register save.
        ''' </summary>
        Function EndPOS_SnimiKasu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' POS load on POSKasaRequest, returning ServisiResponseDT like POS_LoadKasu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_ReklamiraniPrekoBF", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_ReklamiraniPrekoBFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_ReklamiraniPrekoBF(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of POS_ReklamiraniPrekoBF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_ReklamiraniPrekoBF", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_ReklamiraniPrekoBFResponse")>  _
        Function BeginPOS_ReklamiraniPrekoBF(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponseDT.
        ''' </summary>
        Function EndPOS_ReklamiraniPrekoBF(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Table load on the shared POSKasaRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_LoadStolova", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_LoadStolovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_LoadStolova(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of POS_LoadStolova.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_LoadStolova", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_LoadStolovaResponse")>  _
        Function BeginPOS_LoadStolova(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the tables as a ServisiResponseDT.
        ''' </summary>
        Function EndPOS_LoadStolova(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Order grid for a table on POSKasaRequest. It is the last of the four POS operations that
        ''' share that request type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_GridNarudzbiZaSto", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_GridNarudzbiZaStoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_GridNarudzbiZaSto(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of POS_GridNarudzbiZaSto.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_GridNarudzbiZaSto", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_GridNarudzbiZaStoResponse")>  _
        Function BeginPOS_GridNarudzbiZaSto(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the order grid as a ServisiResponseDT. Because POS_OznaciNaruzbeKaoZatvorene is
        ''' one-way, reloading this grid is the only way shown here to see whether orders were
        ''' closed.
        ''' </summary>
        Function EndPOS_GridNarudzbiZaSto(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' IsOneWay means no reply message and no ReplyAction. The call returns once the message is
        ''' handed to the transport, not after the server has processed it. An exception on the
        ''' server never reaches the caller, so the caller cannot know whether the orders were
        ''' marked. A one-way operation must stay a Sub with no ByRef parameters, because there is
        ''' no reply to carry values back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_OznaciNaruzbeKaoZatvorene"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub POS_OznaciNaruzbeKaoZatvorene(ByVal request As LineWin.CloudRMServisi.ServisiPosNarudzbe)
        
        ''' <summary>
        ''' The asynchronous form completes as soon as the message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_OznaciNaruzbeKaoZatvorene")>  _
        Function BeginPOS_OznaciNaruzbeKaoZatvorene(ByVal request As LineWin.CloudRMServisi.ServisiPosNarudzbe, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End returns nothing. It throws only for failures in sending, never for what happens on
        ''' the server.
        ''' </summary>
        Sub EndPOS_OznaciNaruzbeKaoZatvorene(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Prodavnica, Kasa and SmjenaNaNivouProdavnice are three adjacent Shorts, so their order
        ''' is not checked by the compiler. The reply is a bare DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_SmjeneNaKasi", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_SmjeneNaKasiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_SmjeneNaKasi(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenaNaNivouProdavnice As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of POS_SmjeneNaKasi. The three adjacent Shorts keep the blocking order, so
        ''' named arguments protect this form too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_SmjeneNaKasi", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_SmjeneNaKasiResponse")>  _
        Function BeginPOS_SmjeneNaKasi(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal SmjenaNaNivouProdavnice As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the shifts as a bare DataSet.
        ''' </summary>
        Function EndPOS_SmjeneNaKasi(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' iNacin, Prodavnica and Kasa are three adjacent Shorts, and ZaSmjenu is Integer. A shift
        ''' number above 32,767 fits here but not in the Short parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjene_DOS", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjene_DOSResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_PrometSmjene_DOS(ByVal FirmaID As String, ByVal iNacin As Short, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of POS_PrometSmjene_DOS. The Integer ZaSmjenu takes values up to
        ''' 2,147,483,647, while the Short parameters before it stop at 32,767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjene_DOS", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjene_DOSResponse")>  _
        Function BeginPOS_PrometSmjene_DOS(ByVal FirmaID As String, ByVal iNacin As Short, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the shift turnover as a bare DataSet. POS_PrometSmjene returns a single Decimal
        ''' instead.
        ''' </summary>
        Function EndPOS_PrometSmjene_DOS(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The reply is a Decimal value type. It cannot come back as Nothing, and an error surfaces
        ''' only as a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjene", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjeneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_PrometSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer) As Decimal
        
        ''' <summary>
        ''' Begin form of POS_PrometSmjene. Its parameters are those of POS_PrometSmjene_DOS without
        ''' iNacin.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjene", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PrometSmjeneResponse")>  _
        Function BeginPOS_PrometSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal ZaSmjenu As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the Decimal turnover. A reply that carries no number cannot be told apart from a
        ''' real value, since a Decimal cannot be Nothing.
        ''' </summary>
        Function EndPOS_PrometSmjene(ByVal result As System.IAsyncResult) As Decimal
        
        ''' <summary>
        ''' POSKasaReq5 is used only here, and the reply is ServisiResponseDS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_PregledSmjeneTouch", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PregledSmjeneTouchResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_PregledSmjeneTouch(ByVal request As LineWin.CloudRMServisi.POSKasaReq5) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' Begin form of POS_PregledSmjeneTouch. POSKasaReq5 is a different type from
        ''' POSKasaRequest, so the other POS requests do not fit here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_PregledSmjeneTouch", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PregledSmjeneTouchResponse")>  _
        Function BeginPOS_PregledSmjeneTouch(ByVal request As LineWin.CloudRMServisi.POSKasaReq5, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the shift overview as a ServisiResponseDS.
        ''' </summary>
        Function EndPOS_PregledSmjeneTouch(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDS
        
        ''' <summary>
        ''' This is one-way like POS_OznaciNaruzbeKaoZatvorene, so the caller gets no confirmation
        ''' that the shift was closed. A repeated call sends a second message that the caller cannot
        ''' tell apart from the first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_KrajSmjene"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub POS_KrajSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal naNivouProdavnice As Short)
        
        ''' <summary>
        ''' Begin form of the one-way POS_KrajSmjene. The attribute has no ReplyAction, so the call
        ''' completes once the message is handed to the transport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_KrajSmjene")>  _
        Function BeginPOS_KrajSmjene(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal naNivouProdavnice As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Ends the one-way shift close. Its return completes only the send and does not show that
        ''' the server closed the shift.
        ''' </summary>
        Sub EndPOS_KrajSmjene(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' Saves a print group through the shared ServisiRequest, like POS_SnimiKasu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_SnimiGrupaPrint", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_SnimiGrupaPrintResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_SnimiGrupaPrint(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of POS_SnimiGrupaPrint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_SnimiGrupaPrint", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_SnimiGrupaPrintResponse")>  _
        Function BeginPOS_SnimiGrupaPrint(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of the print-group save.
        ''' </summary>
        Function EndPOS_SnimiGrupaPrint(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' NoviStol comes before StariStol, and both are Integer, so swapping them compiles and
        ''' sends. Prodavnica and Kasa are Short, while Smjena is Integer, matching ZaSmjenu in the
        ''' shift operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/POS_PrenosStolova", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PrenosStolovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_PrenosStolova(ByVal FirmaID As String, ByVal NoviStol As Integer, ByVal StariStol As Integer, ByVal KonobarID As String, ByVal Prodavnica As Short, ByVal Smjena As Integer, ByVal Kasa As Short) As String
        
        ''' <summary>
        ''' Begin form of POS_PrenosStolova. The Begin list has nine parameters, and NoviStol before
        ''' StariStol is still the order the server reads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/POS_PrenosStolova", ReplyAction:="http://tempuri.org/ICloudRMServisi/POS_PrenosStolovaResponse")>  _
        Function BeginPOS_PrenosStolova(ByVal FirmaID As String, ByVal NoviStol As Integer, ByVal StariStol As Integer, ByVal KonobarID As String, ByVal Prodavnica As Short, ByVal Smjena As Integer, ByVal Kasa As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the table transfer.
        ''' </summary>
        Function EndPOS_PrenosStolova(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' MenadzerIsporuka_OsvjeziIsporuke and MenadzerIsporuka_OsvjeziIsporukeReversa have
        ''' identical signatures using the shared ServisiRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporuke", ReplyAction:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporukeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MenadzerIsporuka_OsvjeziIsporuke(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of MenadzerIsporuka_OsvjeziIsporuke.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporuke", ReplyAction:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporukeResponse")>  _
        Function BeginMenadzerIsporuka_OsvjeziIsporuke(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of the delivery refresh.
        ''' </summary>
        Function EndMenadzerIsporuka_OsvjeziIsporuke(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Reverse delivery refresh with the same signature as MenadzerIsporuka_OsvjeziIsporuke.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporukeReversa", ReplyAction:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporukeReversaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MenadzerIsporuka_OsvjeziIsporukeReversa(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of MenadzerIsporuka_OsvjeziIsporukeReversa.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporukeReversa", ReplyAction:="http://tempuri.org/ICloudRMServisi/MenadzerIsporuka_OsvjeziIsporukeReversaResponse")>  _
        Function BeginMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse.
        ''' </summary>
        Function EndMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' The tender header grid takes RobnoPopulateRequest. The item grids and loads that follow
        ''' take ServisiRequestID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_PopulateGridZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of Tenderi_PopulateGridZag, taking RobnoPopulateRequest like the other header
        ''' grids.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridZagResponse")>  _
        Function BeginTenderi_PopulateGridZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the tender header grid as a ServisiResponseDT.
        ''' </summary>
        Function EndTenderi_PopulateGridZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Tender item grid on ServisiRequestID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of Tenderi_PopulateGridSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_PopulateGridStaResponse")>  _
        Function BeginTenderi_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the tender item grid as a ServisiResponseDT.
        ''' </summary>
        Function EndTenderi_PopulateGridSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' This has the same signature as Tenderi_PopulateGridSta. Only the operation called
        ''' decides which grid comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/TenderiOdobrenja_PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/TenderiOdobrenja_PopulateGridStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function TenderiOdobrenja_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of TenderiOdobrenja_PopulateGridSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/TenderiOdobrenja_PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/TenderiOdobrenja_PopulateGridStaResponse")>  _
        Function BeginTenderiOdobrenja_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the approvals grid as a ServisiResponseDT. It has the same type as the plain
        ''' tender item grid, so mixing up the two IAsyncResults compiles.
        ''' </summary>
        Function EndTenderiOdobrenja_PopulateGridSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Loads one tender header through ServisiRequestID, the same request type as the tender
        ''' grids.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_LoadZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of Tenderi_LoadZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadZagResponse")>  _
        Function BeginTenderi_LoadZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the tender header as a ServisiResponseDT.
        ''' </summary>
        Function EndTenderi_LoadZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Loads tender items, with the same signature as Tenderi_LoadZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_LoadSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of Tenderi_LoadSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_LoadStaResponse")>  _
        Function BeginTenderi_LoadSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the tender items as a ServisiResponseDT.
        ''' </summary>
        Function EndTenderi_LoadSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Tender header and item saves both use SnimiZagRequest and SnimiResponse, as the
        ''' normative saves do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_SnimiZag(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' Begin form of Tenderi_SnimiZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiZagResponse")>  _
        Function BeginTenderi_SnimiZag(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the SnimiResponse of the tender header save. When the item save needs the
        ''' header's result, it has to wait until this End has returned.
        ''' </summary>
        Function EndTenderi_SnimiZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' Tender item save, which also takes SnimiZagRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_SnimiSta(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' Begin form of Tenderi_SnimiSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_SnimiStaResponse")>  _
        Function BeginTenderi_SnimiSta(ByVal request As LineWin.CloudRMServisi.SnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the SnimiResponse of the tender item save.
        ''' </summary>
        Function EndTenderi_SnimiSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.SnimiResponse
        
        ''' <summary>
        ''' bImaDDC crosses as xs:boolean. Unlike Tenderi_DeleteSta, this delete takes a third
        ''' argument, so the two deletes are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_DeleteZag(ByVal FirmaID As String, ByVal iID As Integer, ByVal bImaDDC As Boolean) As String
        
        ''' <summary>
        ''' Begin form of Tenderi_DeleteZag. bImaDDC stays third, just before the callback and
        ''' asyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteZagResponse")>  _
        Function BeginTenderi_DeleteZag(ByVal FirmaID As String, ByVal iID As Integer, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the tender header delete.
        ''' </summary>
        Function EndTenderi_DeleteZag(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Tender item delete with only FirmaID and iID. Calling it with the header's id compiles,
        ''' since both deletes take an Integer iID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tenderi_DeleteSta(ByVal FirmaID As String, ByVal iID As Integer) As String
        
        ''' <summary>
        ''' Begin form of Tenderi_DeleteSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/Tenderi_DeleteStaResponse")>  _
        Function BeginTenderi_DeleteSta(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the tender item delete.
        ''' </summary>
        Function EndTenderi_DeleteSta(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Skladiste is Integer here, while most other operations take a warehouse as Short. OdDat
        ''' and DoDat follow the Date Kind rule described at
        ''' Inventure_SpajanjeSifriAzuriranjeStanja. After the Boolean DnevnaObrada come three
        ''' adjacent Shorts, SamoKasa, isSamoFisklani and VrstaJM, whose order the compiler does not
        ''' check. Their names are element names on the wire and must stay as written. sMessage
        ''' travels both ways.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Report_PrometArtikala", ReplyAction:="http://tempuri.org/ICloudRMServisi/Report_PrometArtikalaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_PrometArtikala(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal SamoKasa As Short, ByVal isSamoFisklani As Short, ByVal VrstaJM As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of Report_PrometArtikala. sMessage is ninth as in the blocking call, and the
        ''' value held here is what the server receives. The reply text arrives through End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Report_PrometArtikala", ReplyAction:="http://tempuri.org/ICloudRMServisi/Report_PrometArtikalaResponse")>  _
        Function BeginReport_PrometArtikala(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal SamoKasa As Short, ByVal isSamoFisklani As Short, ByVal VrstaJM As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The text the server returns in sMessage arrives here, not in the variable passed to
        ''' Begin.
        ''' </summary>
        Function EndReport_PrometArtikala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This takes warehouses as a single String, Skladista, while Report_PrometArtikala takes
        ''' one Integer Skladiste. The two reports cannot share a warehouse argument without
        ''' conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Report_ProizvedeniArtikli", ReplyAction:="http://tempuri.org/ICloudRMServisi/Report_ProizvedeniArtikliResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_ProizvedeniArtikli(ByVal FirmaID As String, ByVal Skladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal VrstaJM As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of Report_ProizvedeniArtikli. There is no sMessage in this report, so any
        ''' problem shows up only as a fault thrown from End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Report_ProizvedeniArtikli", ReplyAction:="http://tempuri.org/ICloudRMServisi/Report_ProizvedeniArtikliResponse")>  _
        Function BeginReport_ProizvedeniArtikli(ByVal FirmaID As String, ByVal Skladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal VrstaJM As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the produced-articles report as a bare DataSet. Large date ranges make large
        ''' replies, which are subject to the binding's message size limit.
        ''' </summary>
        Function EndReport_ProizvedeniArtikli(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This is one-way, so nothing confirms that the value was stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeTKM"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub RobniDokumenti_UbacivanjeTKM(ByVal FirmaID As String, ByVal FazID As Integer, ByVal TKM As String)
        
        ''' <summary>
        ''' Begin form of the one-way RobniDokumenti_UbacivanjeTKM. It completes when the message is
        ''' sent, not when the value is stored.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeTKM")>  _
        Function BeginRobniDokumenti_UbacivanjeTKM(ByVal FirmaID As String, ByVal FazID As Integer, ByVal TKM As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Ends the one-way TKM insert. Only a failure to send can be thrown here.
        ''' </summary>
        Sub EndRobniDokumenti_UbacivanjeTKM(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' This takes eleven parameters. Sklad, VD and VS are three adjacent Shorts, Partner and
        ''' Napomena are adjacent Strings, and none of these orders is checked by the compiler, so
        ''' named arguments protect the call. IznosOtkupa crosses exactly as xs:decimal. DS is sent
        ''' by value, so server-side changes do not flow back into it. The Integer result and
        ''' sMessage both come from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Zaduge_Snimi", ReplyAction:="http://tempuri.org/ICloudRMServisi/Zaduge_SnimiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Zaduge_Snimi(ByVal FirmaID As String, ByVal Datum As Date, ByVal IznosOtkupa As Decimal, ByVal Sklad As Short, ByVal VD As Short, ByVal VS As Short, ByVal Partner As String, ByVal Napomena As String, ByVal isUlaz As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Begin form of Zaduge_Snimi with thirteen parameters. The eleven data values keep their
        ''' blocking order, and sMessage is sent from here, while its updated value is read at
        ''' EndZaduge_Snimi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Zaduge_Snimi", ReplyAction:="http://tempuri.org/ICloudRMServisi/Zaduge_SnimiResponse")>  _
        Function BeginZaduge_Snimi(ByVal FirmaID As String, ByVal Datum As Date, ByVal IznosOtkupa As Decimal, ByVal Sklad As Short, ByVal VD As Short, ByVal VS As Short, ByVal Partner As String, ByVal Napomena As String, ByVal isUlaz As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The Integer result and the returned sMessage are both available only after End
        ''' completes.
        ''' </summary>
        Function EndZaduge_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Sklad and VD are adjacent Shorts, with isUlaz as in Zaduge_Snimi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Zaduge_SpojiDokumente", ReplyAction:="http://tempuri.org/ICloudRMServisi/Zaduge_SpojiDokumenteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Zaduge_SpojiDokumente(ByVal FirmaID As String, ByVal Sklad As Short, ByVal VD As Short, ByVal isUlaz As Boolean) As String
        
        ''' <summary>
        ''' Begin form of Zaduge_SpojiDokumente. Sklad and VD keep their order before isUlaz.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Zaduge_SpojiDokumente", ReplyAction:="http://tempuri.org/ICloudRMServisi/Zaduge_SpojiDokumenteResponse")>  _
        Function BeginZaduge_SpojiDokumente(ByVal FirmaID As String, ByVal Sklad As Short, ByVal VD As Short, ByVal isUlaz As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of merging the documents.
        ''' </summary>
        Function EndZaduge_SpojiDokumente(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' odDatum and doDatum follow the Date Kind rule described at
        ''' Inventure_SpajanjeSifriAzuriranjeStanja. Warehouses travel as the String nizSkladista.
        ''' Grupa and Nula_BezDnevne are adjacent Shorts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Fakture_PrometPoNacinuPlacanja", ReplyAction:="http://tempuri.org/ICloudRMServisi/Fakture_PrometPoNacinuPlacanjaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_PrometPoNacinuPlacanja(ByVal FirmaID As String, ByVal odDatum As Date, ByVal doDatum As Date, ByVal nizSkladista As String, ByVal Grupa As Short, ByVal Nula_BezDnevne As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of Fakture_PrometPoNacinuPlacanja. The date pair comes right after FirmaID,
        ''' and the same Kind rule applies to both values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Fakture_PrometPoNacinuPlacanja", ReplyAction:="http://tempuri.org/ICloudRMServisi/Fakture_PrometPoNacinuPlacanjaResponse")>  _
        Function BeginFakture_PrometPoNacinuPlacanja(ByVal FirmaID As String, ByVal odDatum As Date, ByVal doDatum As Date, ByVal nizSkladista As String, ByVal Grupa As Short, ByVal Nula_BezDnevne As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the payment-method turnover as a bare DataSet.
        ''' </summary>
        Function EndFakture_PrometPoNacinuPlacanja(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' PopulateGridRNServisiZag and PopulateGridRNServisiSta follow the header/item split:
        ''' RobnoPopulateRequest for headers, ServisiRequestID for items.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRNServisiZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridRNServisiZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiZag", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiZagResponse")>  _
        Function BeginPopulateGridRNServisiZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the work-order header grid as a ServisiResponseDT.
        ''' </summary>
        Function EndPopulateGridRNServisiZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Item grid on ServisiRequestID, the item half of the RNServisi pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRNServisiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' Begin form of PopulateGridRNServisiSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiSta", ReplyAction:="http://tempuri.org/ICloudRMServisi/PopulateGridRNServisiStaResponse")>  _
        Function BeginPopulateGridRNServisiSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the item grid as a ServisiResponseDT.
        ''' </summary>
        Function EndPopulateGridRNServisiSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT
        
        ''' <summary>
        ''' RobnoPrintReportsReq and RobnoResponseDS are used only by this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PrintLabele", ReplyAction:="http://tempuri.org/ICloudRMServisi/PrintLabeleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintLabele(ByVal request As LineWin.CloudRMServisi.RobnoPrintReportsReq) As LineWin.CloudRMServisi.RobnoResponseDS
        
        ''' <summary>
        ''' Begin form of PrintLabele.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PrintLabele", ReplyAction:="http://tempuri.org/ICloudRMServisi/PrintLabeleResponse")>  _
        Function BeginPrintLabele(ByVal request As LineWin.CloudRMServisi.RobnoPrintReportsReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns RobnoResponseDS, the only use of that reply type. PrintLabele_Cjenovnik returns
        ''' a bare DataSet instead.
        ''' </summary>
        Function EndPrintLabele(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.RobnoResponseDS
        
        ''' <summary>
        ''' This has the same signature as UprosjecenjeNC_PopulateNalozi_Top and
        ''' FaktureNP_PopulateNalozi. Calling one in place of another compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNaloziResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UprosjecenjeNC_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of UprosjecenjeNC_PopulateNalozi. sMessage is sent from here, and the
        ''' server's text is read later from EndUprosjecenjeNC_PopulateNalozi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNaloziResponse")>  _
        Function BeginUprosjecenjeNC_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the order list as a DataSet, with sMessage first and the IAsyncResult last. The
        ''' server's message lands in the variable passed here.
        ''' </summary>
        Function EndUprosjecenjeNC_PopulateNalozi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Variant of UprosjecenjeNC_PopulateNalozi with the same three parameters. Only the
        ''' operation name distinguishes the two lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNalozi_Top", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNalozi_TopResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UprosjecenjeNC_PopulateNalozi_Top(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of UprosjecenjeNC_PopulateNalozi_Top.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNalozi_Top", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateNalozi_TopResponse")>  _
        Function BeginUprosjecenjeNC_PopulateNalozi_Top(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage with the server's text.
        ''' </summary>
        Function EndUprosjecenjeNC_PopulateNalozi_Top(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This has the same parameter list as FaktureNP_PopulateGrid, including DatNalog, which
        ''' follows the Date Kind rule described at Inventure_SpajanjeSifriAzuriranjeStanja.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UprosjecenjeNC_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of UprosjecenjeNC_PopulateGrid with seven values before the callback. VN,
        ''' Nalog and Jezik are Strings separated only by DatNalog, so named arguments guard them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_PopulateGridResponse")>  _
        Function BeginUprosjecenjeNC_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the averaging grid as a DataSet, and the server's message is written into
        ''' sMessage.
        ''' </summary>
        Function EndUprosjecenjeNC_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' AzurirajVPC and AzururajNC are adjacent Booleans, so swapping them compiles and updates
        ''' the other value. Their names are element names on the wire and must stay as written. DS
        ''' is sent by value, and the result comes back both as the String and in sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_Uprosjeci", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_UprosjeciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UprosjecenjeNC_Uprosjeci(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal AzurirajVPC As Boolean, ByVal AzururajNC As Boolean, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Begin form of UprosjecenjeNC_Uprosjeci. The DataSet sent here is the one the averaging
        ''' runs on, and the caller's copy stays as it was after the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_Uprosjeci", ReplyAction:="http://tempuri.org/ICloudRMServisi/UprosjecenjeNC_UprosjeciResponse")>  _
        Function BeginUprosjecenjeNC_Uprosjeci(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal AzurirajVPC As Boolean, ByVal AzururajNC As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String result and writes the server's message into sMessage. Both come from
        ''' the same reply, so they describe the same run.
        ''' </summary>
        Function EndUprosjecenjeNC_Uprosjeci(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Order list for the FaktureNP group, with the same three parameters as the UprosjecenjeNC
        ''' lists.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateNalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateNaloziResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureNP_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of FaktureNP_PopulateNalozi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateNalozi", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateNaloziResponse")>  _
        Function BeginFaktureNP_PopulateNalozi(ByVal FirmaID As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the order list as a DataSet, with the server's text in sMessage.
        ''' </summary>
        Function EndFaktureNP_PopulateNalozi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Grid load whose parameter list is the same as UprosjecenjeNC_PopulateGrid, so a
        ''' positional call copied from one compiles for the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureNP_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of FaktureNP_PopulateGrid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateGridResponse")>  _
        Function BeginFaktureNP_PopulateGrid(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByVal SviNalozi As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the grid as a DataSet and updates sMessage.
        ''' </summary>
        Function EndFaktureNP_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The parameter list is that of FaktureNP_PopulateGrid without SviNalozi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_Knjizi", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_KnjiziResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureNP_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Begin form of FaktureNP_Knjizi. Without SviNalozi the list is six values long, and
        ''' sMessage comes last before the callback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_Knjizi", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_KnjiziResponse")>  _
        Function BeginFaktureNP_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String result of posting and writes the server's message into sMessage.
        ''' </summary>
        Function EndFaktureNP_Knjizi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagID comes after Jezik here, while FaktureNP_SnimiNP takes it right after FirmaID.
        ''' Positional calls copied between the two put it in the wrong place.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateUplate", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateUplateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureNP_PopulateUplate(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of FaktureNP_PopulateUplate, with Jezik before ZagID as in the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateUplate", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_PopulateUplateResponse")>  _
        Function BeginFaktureNP_PopulateUplate(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the payments as a DataSet and updates sMessage.
        ''' </summary>
        Function EndFaktureNP_PopulateUplate(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' DSNP is sent by value, so edits made on the server are not reflected in the caller's
        ''' DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_SnimiNP", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_SnimiNPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureNP_SnimiNP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSNP As System.Data.DataSet, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Begin form of FaktureNP_SnimiNP. DSNP follows ZagID, and sMessage is sent from here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/FaktureNP_SnimiNP", ReplyAction:="http://tempuri.org/ICloudRMServisi/FaktureNP_SnimiNPResponse")>  _
        Function BeginFaktureNP_SnimiNP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSNP As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String result of the save, and the server's message lands in sMessage.
        ''' </summary>
        Function EndFaktureNP_SnimiNP(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' DSSource is sent, and a separate DataSet comes back as the result. Sklad and VS are
        ''' adjacent Shorts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PrintLabele_Cjenovnik", ReplyAction:="http://tempuri.org/ICloudRMServisi/PrintLabele_CjenovnikResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrintLabele_Cjenovnik(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of PrintLabele_Cjenovnik. DSSource goes out with the request, and the label
        ''' data comes back only from End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PrintLabele_Cjenovnik", ReplyAction:="http://tempuri.org/ICloudRMServisi/PrintLabele_CjenovnikResponse")>  _
        Function BeginPrintLabele_Cjenovnik(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the price-list label data as a new DataSet, separate from DSSource, and updates
        ''' sMessage.
        ''' </summary>
        Function EndPrintLabele_Cjenovnik(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' This is one-way, so a failed change of recipient is never reported back. noviPrimalac
        ''' and noviOpis are adjacent Strings whose order the compiler does not check.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMServisi/Fakture_IzmjenaPrimaoca"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub Fakture_IzmjenaPrimaoca(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal noviPrimalac As String, ByVal noviOpis As String)
        
        ''' <summary>
        ''' Begin form of the one-way Fakture_IzmjenaPrimaoca. It completes once the message is
        ''' handed to the transport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Fakture_IzmjenaPrimaoca")>  _
        Function BeginFakture_IzmjenaPrimaoca(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal noviPrimalac As String, ByVal noviOpis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Ends the one-way recipient change. A server-side failure is not reported here.
        ''' </summary>
        Sub EndFakture_IzmjenaPrimaoca(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' This takes only FirmaID and RMZ_ID, unlike PovratNaloga_Povrat, which takes
        ''' ServisiPovratReq.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/PovratNaloga_SamoRM", ReplyAction:="http://tempuri.org/ICloudRMServisi/PovratNaloga_SamoRMResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PovratNaloga_SamoRM(ByVal FirmaID As String, ByVal RMZ_ID As Integer) As String
        
        ''' <summary>
        ''' Begin form of PovratNaloga_SamoRM.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/PovratNaloga_SamoRM", ReplyAction:="http://tempuri.org/ICloudRMServisi/PovratNaloga_SamoRMResponse")>  _
        Function BeginPovratNaloga_SamoRM(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the return.
        ''' </summary>
        Function EndPovratNaloga_SamoRM(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' OdDat and DoDat follow the Date Kind rule described at
        ''' Inventure_SpajanjeSifriAzuriranjeStanja, and sMessage travels both ways.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RM_Detalji_Knjizenja", ReplyAction:="http://tempuri.org/ICloudRMServisi/RM_Detalji_KnjizenjaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_Detalji_Knjizenja(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of RM_Detalji_Knjizenja. The date pair and sMessage keep the blocking order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RM_Detalji_Knjizenja", ReplyAction:="http://tempuri.org/ICloudRMServisi/RM_Detalji_KnjizenjaResponse")>  _
        Function BeginRM_Detalji_Knjizenja(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the posting details as a DataSet, and sMessage holds the server's text.
        ''' </summary>
        Function EndRM_Detalji_Knjizenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' FaktureRequest is used only by this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Faktura_iz_Kalkulacije", ReplyAction:="http://tempuri.org/ICloudRMServisi/Faktura_iz_KalkulacijeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Faktura_iz_Kalkulacije(ByVal request As LineWin.CloudRMServisi.FaktureRequest) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' Begin form of Faktura_iz_Kalkulacije. FaktureRequest is accepted only here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Faktura_iz_Kalkulacije", ReplyAction:="http://tempuri.org/ICloudRMServisi/Faktura_iz_KalkulacijeResponse")>  _
        Function BeginFaktura_iz_Kalkulacije(ByVal request As LineWin.CloudRMServisi.FaktureRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the ServisiResponse of creating an invoice from a calculation.
        ''' </summary>
        Function EndFaktura_iz_Kalkulacije(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse
        
        ''' <summary>
        ''' uZagID and izZagID are both Integer. Swapping them compiles and sends the merge the
        ''' other way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/Zaduge_SpajanjeDvijeKalkulacije", ReplyAction:="http://tempuri.org/ICloudRMServisi/Zaduge_SpajanjeDvijeKalkulacijeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Zaduge_SpajanjeDvijeKalkulacije(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal izZagID As Integer) As String
        
        ''' <summary>
        ''' Begin form of Zaduge_SpajanjeDvijeKalkulacije. uZagID still comes before izZagID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/Zaduge_SpajanjeDvijeKalkulacije", ReplyAction:="http://tempuri.org/ICloudRMServisi/Zaduge_SpajanjeDvijeKalkulacijeResponse")>  _
        Function BeginZaduge_SpajanjeDvijeKalkulacije(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal izZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of the merge.
        ''' </summary>
        Function EndZaduge_SpajanjeDvijeKalkulacije(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' This is one-way like RobniDokumenti_UbacivanjeTKM, so nothing confirms the change.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeOznaka"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub RobniDokumenti_UbacivanjeOznaka(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String)
        
        ''' <summary>
        ''' Begin form of the one-way RobniDokumenti_UbacivanjeOznaka. It completes when the message
        ''' is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeOznaka")>  _
        Function BeginRobniDokumenti_UbacivanjeOznaka(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Ends the one-way mark insert. Only a failure to send is thrown here.
        ''' </summary>
        Sub EndRobniDokumenti_UbacivanjeOznaka(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' SkladID is Integer here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_PopulateDG", ReplyAction:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_PopulateDGResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RN_OdStavkiPrijenosnice_PopulateDG(ByVal FirmaID As String, ByVal SkladID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin form of RN_OdStavkiPrijenosnice_PopulateDG. SkladID accepts any Integer, unlike
        ''' the Short warehouse parameters elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_PopulateDG", ReplyAction:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_PopulateDGResponse")>  _
        Function BeginRN_OdStavkiPrijenosnice_PopulateDG(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the transfer items as a bare DataSet. A caller typically picks rows from it for
        ''' RN_OdStavkiPrijenosnice_Kreiraj.
        ''' </summary>
        Function EndRN_OdStavkiPrijenosnice_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID and OtacID are adjacent Integers. NizDokumenata travels as a single String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_Kreiraj", ReplyAction:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_KreirajResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RN_OdStavkiPrijenosnice_Kreiraj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal NizDokumenata As String) As String
        
        ''' <summary>
        ''' Begin form of RN_OdStavkiPrijenosnice_Kreiraj. ZagID and OtacID keep their adjacent
        ''' order, and NizDokumenata is sent exactly as the caller formatted it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_Kreiraj", ReplyAction:="http://tempuri.org/ICloudRMServisi/RN_OdStavkiPrijenosnice_KreirajResponse")>  _
        Function BeginRN_OdStavkiPrijenosnice_Kreiraj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal NizDokumenata As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the String reply of creating the work order from transfer items.
        ''' </summary>
        Function EndRN_OdStavkiPrijenosnice_Kreiraj(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' This is a Sub, but it is not one-way: it has a ReplyAction, so the caller waits for the
        ''' server's reply, and a server fault reaches the caller. RobniDokumenti_UbacivanjeTKM and
        ''' RobniDokumenti_UbacivanjeOznaka behave differently because they are one-way. Whether the
        ''' operation is one-way must match the server, so it cannot be switched on the client
        ''' alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeOznakaPrijenosnice", ReplyAction:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeOznakaPrijenosniceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub RobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal OtacID As Integer)
        
        ''' <summary>
        ''' Unlike the one-way Begin methods, this completes only when the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeOznakaPrijenosnice", ReplyAction:="http://tempuri.org/ICloudRMServisi/RobniDokumenti_UbacivanjeOznakaPrijenosniceResponse")>  _
        Function BeginRobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal FirmaID As String, ByVal FazID As Integer, ByVal Oznaka As String, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End returns nothing but still throws any fault the server sent.
        ''' </summary>
        Sub EndRobniDokumenti_UbacivanjeOznakaPrijenosnice(ByVal result As System.IAsyncResult)
    End Interface
    
End Namespace
