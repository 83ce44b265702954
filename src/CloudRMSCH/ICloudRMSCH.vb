' Declares the client-side WCF service contract for a remote service with seven operations: four
' saves, two deletes and one template operation. Each operation appears three times: as a
' synchronous method and as a Begin/End pair in the asynchronous programming model. The Begin call
' sends the request and returns an IAsyncResult, which must later be handed to the matching End
' call to get the reply or to rethrow any fault. The synchronous and asynchronous forms of an
' operation carry identical Action and ReplyAction strings, so both map to the same message
' exchange.
Option Strict On
Option Explicit On


Namespace CloudRMSCH
    
    ''' <summary>
    ''' The ConfigurationName must match the endpoint contract in the application configuration. All
    ''' operations here use XmlSerializer and support declared faults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMSCH.ICloudRMSCH")>  _
    Public Interface ICloudRMSCH
        
        ''' <summary>
        ''' SaveZag, SaveSta, SaveRevZag and SaveRevSta all return SCHSnimiResponse. Changing that
        ''' type affects all four operations and their async forms.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMSCH/SaveZag", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveZag(ByVal request As LineWin.CloudRMSCH.SCHSnimiZagRequest) As LineWin.CloudRMSCH.SCHSnimiResponse
        
        ''' <summary>
        ''' BeginSaveZag starts the same SaveZag exchange without blocking the caller. The callback
        ''' runs once the reply arrives, and asyncState comes back through IAsyncResult.AsyncState
        ''' so the callback can recover its context.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMSCH/SaveZag", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveZagResponse")>  _
        Function BeginSaveZag(ByVal request As LineWin.CloudRMSCH.SCHSnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' EndSaveZag carries no attribute because WCF pairs it with BeginSaveZag through the
        ''' shared name after the Begin/End prefix. If it is called before completion it blocks
        ''' until the reply is in, and a service fault or transport error surfaces here rather than
        ''' in the Begin call.
        ''' </summary>
        Function EndSaveZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMSCH.SCHSnimiResponse
        
        ''' <summary>
        ''' Each Action is the contract namespace, the interface name and the operation name, and
        ''' each ReplyAction adds Response, so SaveSta replies as SaveStaResponse. Messages are
        ''' matched to operations by these strings, so they must equal what the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMSCH/SaveSta", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveSta(ByVal request As LineWin.CloudRMSCH.SCHSnimiStaRequest) As LineWin.CloudRMSCH.SCHSnimiResponse
        
        ''' <summary>
        ''' BeginSaveSta mirrors BeginSaveZag but carries a SCHSnimiStaRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMSCH/SaveSta", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveStaResponse")>  _
        Function BeginSaveSta(ByVal request As LineWin.CloudRMSCH.SCHSnimiStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Pass only the IAsyncResult that BeginSaveSta returned; the result is the same
        ''' SCHSnimiResponse that the synchronous SaveSta yields.
        ''' </summary>
        Function EndSaveSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMSCH.SCHSnimiResponse
        
        ''' <summary>
        ''' Both delete operations return SCHBrisanjeOdgovor, not SCHSnimiResponse. Callers handling
        ''' save and delete results need separate code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMSCH/DeleteSchZag", ReplyAction:="http://tempuri.org/ICloudRMSCH/DeleteSchZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSchZag(ByVal request As LineWin.CloudRMSCH.SCHBrisiZagReq) As LineWin.CloudRMSCH.SCHBrisanjeOdgovor
        
        ''' <summary>
        ''' BeginDeleteSchZag starts the header delete asynchronously with the same Action as
        ''' DeleteSchZag.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMSCH/DeleteSchZag", ReplyAction:="http://tempuri.org/ICloudRMSCH/DeleteSchZagResponse")>  _
        Function BeginDeleteSchZag(ByVal request As LineWin.CloudRMSCH.SCHBrisiZagReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Expects the IAsyncResult from BeginDeleteSchZag, not one from another operation's Begin
        ''' call.
        ''' </summary>
        Function EndDeleteSchZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMSCH.SCHBrisanjeOdgovor
        
        ''' <summary>
        ''' DeleteSchSta takes its own request type, SCHBrisiStaReq, separate from the header delete
        ''' request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMSCH/DeleteSchSta", ReplyAction:="http://tempuri.org/ICloudRMSCH/DeleteSchStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DeleteSchSta(ByVal request As LineWin.CloudRMSCH.SCHBrisiStaReq) As LineWin.CloudRMSCH.SCHBrisanjeOdgovor
        
        ''' <summary>
        ''' Async start of DeleteSchSta; the request shape is still SCHBrisiStaReq.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMSCH/DeleteSchSta", ReplyAction:="http://tempuri.org/ICloudRMSCH/DeleteSchStaResponse")>  _
        Function BeginDeleteSchSta(ByVal request As LineWin.CloudRMSCH.SCHBrisiStaReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes DeleteSchSta and yields the same response type as the header delete.
        ''' </summary>
        Function EndDeleteSchSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMSCH.SCHBrisanjeOdgovor
        
        ''' <summary>
        ''' NapraviFakturaTemplate is the only operation here with a request and response of its
        ''' own. Changing its types does not affect the save or delete operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMSCH/NapraviFakturaTemplate", ReplyAction:="http://tempuri.org/ICloudRMSCH/NapraviFakturaTemplateResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NapraviFakturaTemplate(ByVal request As LineWin.CloudRMSCH.NapraviFakturaTemplateRequest) As LineWin.CloudRMSCH.NapraviFakturaTemplateResponse
        
        ''' <summary>
        ''' Async start of NapraviFakturaTemplate, sharing its Action and ReplyAction pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMSCH/NapraviFakturaTemplate", ReplyAction:="http://tempuri.org/ICloudRMSCH/NapraviFakturaTemplateResponse")>  _
        Function BeginNapraviFakturaTemplate(ByVal request As LineWin.CloudRMSCH.NapraviFakturaTemplateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the template operation's own response type, so its callers cannot reuse the save
        ''' or delete result handling.
        ''' </summary>
        Function EndNapraviFakturaTemplate(ByVal result As System.IAsyncResult) As LineWin.CloudRMSCH.NapraviFakturaTemplateResponse
        
        ''' <summary>
        ''' SaveRevZag uses RMRevZagReq instead of SCHSnimiZagRequest but shares the
        ''' SCHSnimiResponse result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMSCH/SaveRevZag", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveRevZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveRevZag(ByVal request As LineWin.CloudRMSCH.RMRevZagReq) As LineWin.CloudRMSCH.SCHSnimiResponse
        
        ''' <summary>
        ''' BeginSaveRevZag sends an RMRevZagReq asynchronously under the SaveRevZag action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMSCH/SaveRevZag", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveRevZagResponse")>  _
        Function BeginSaveRevZag(ByVal request As LineWin.CloudRMSCH.RMRevZagReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes SaveRevZag; callers that already handle SCHSnimiResponse from SaveZag can
        ''' process this reply the same way.
        ''' </summary>
        Function EndSaveRevZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMSCH.SCHSnimiResponse
        
        ''' <summary>
        ''' SaveRevSta pairs with SaveRevZag the way SaveSta pairs with SaveZag: it takes its own
        ''' request type, RMRevStaReq, and returns SCHSnimiResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMSCH/SaveRevSta", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveRevStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveRevSta(ByVal request As LineWin.CloudRMSCH.RMRevStaReq) As LineWin.CloudRMSCH.SCHSnimiResponse
        
        ''' <summary>
        ''' Async start of SaveRevSta with the same Action and ReplyAction strings as the
        ''' synchronous form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMSCH/SaveRevSta", ReplyAction:="http://tempuri.org/ICloudRMSCH/SaveRevStaResponse")>  _
        Function BeginSaveRevSta(ByVal request As LineWin.CloudRMSCH.RMRevStaReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Completes SaveRevSta and is the last of the seven Begin/End pairs; adding an operation
        ''' means declaring its synchronous method and its own Begin/End pair in the same pattern.
        ''' </summary>
        Function EndSaveRevSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMSCH.SCHSnimiResponse
    End Interface
End Namespace
