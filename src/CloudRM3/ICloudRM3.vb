' Declares the WCF client contract for two save operations, each offered as a synchronous call and
' as a Begin/End pair. WCF maps each pair to the same SOAP action as its synchronous form, so
' either form sends the same message. The two operations take different request types but return
' the same response type.
Option Strict On
Option Explicit On


Namespace CloudRM3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRM3.ICloudRM3")>  _
    Public Interface ICloudRM3
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM3/SaveSta", ReplyAction:="http://tempuri.org/ICloudRM3/SaveStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveSta(ByVal request As LineWin.CloudRM3.RobnoSnimiStaRequest) As LineWin.CloudRM3.RobnoSnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM3/SaveSta", ReplyAction:="http://tempuri.org/ICloudRM3/SaveStaResponse")>  _
        Function BeginSaveSta(ByVal request As LineWin.CloudRM3.RobnoSnimiStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSaveSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM3.RobnoSnimiResponse
        
        ''' <summary>
        ''' SaveStaInv returns the same RobnoSnimiResponse as SaveSta, so callers can handle the
        ''' result of either save with shared code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM3/SaveStaInv", ReplyAction:="http://tempuri.org/ICloudRM3/SaveStaInvResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveStaInv(ByVal request As LineWin.CloudRM3.RobnoSnimiStaInventure) As LineWin.CloudRM3.RobnoSnimiResponse
        
        ''' <summary>
        ''' The callback given here can run on a thread other than the caller's, so work that
        ''' touches UI state must be marshaled back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM3/SaveStaInv", ReplyAction:="http://tempuri.org/ICloudRM3/SaveStaInvResponse")>  _
        Function BeginSaveStaInv(ByVal request As LineWin.CloudRM3.RobnoSnimiStaInventure, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSaveStaInv(ByVal result As System.IAsyncResult) As LineWin.CloudRM3.RobnoSnimiResponse
    End Interface
End Namespace
