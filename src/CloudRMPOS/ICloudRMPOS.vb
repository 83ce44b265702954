' Declares the WCF contract for the CloudRMPOS endpoint, with one request/response operation and
' one one-way operation, each also offered as a Begin/End pair. Both synchronous methods use the
' XmlSerializer for their LineWin.CloudRMPOS message types.
Option Strict On
Option Explicit On


Namespace CloudRMPOS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMPOS.ICloudRMPOS")>  _
    Public Interface ICloudRMPOS
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMPOS/SaveZag", ReplyAction:="http://tempuri.org/ICloudRMPOS/SaveZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveZag(ByVal request As LineWin.CloudRMPOS.RobnoSnimiZagSta) As LineWin.CloudRMPOS.RobnoSnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOS/SaveZag", ReplyAction:="http://tempuri.org/ICloudRMPOS/SaveZagResponse")>  _
        Function BeginSaveZag(ByVal request As LineWin.CloudRMPOS.RobnoSnimiZagSta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSaveZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS.RobnoSnimiResponse
        
        ''' <summary>
        ''' IsOneWay means the client sends the message and goes on without waiting for a reply. So
        ''' there is no ReplyAction, no result comes back, and a failure while the service processes
        ''' the message is not reported to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMPOS/POS_ZaPumpePresjekBezZakljucenja"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub POS_ZaPumpePresjekBezZakljucenja(ByVal request As LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja)
        
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOS/POS_ZaPumpePresjekBezZakljucenja")>  _
        Function BeginPOS_ZaPumpePresjekBezZakljucenja(ByVal request As LineWin.CloudRMPOS.POS_ZaPumpePresjekBezZakljucenja, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' For this one-way call, End completes once the message has been handed to the transport,
        ''' not once the service has acted on it.
        ''' </summary>
        Sub EndPOS_ZaPumpePresjekBezZakljucenja(ByVal result As System.IAsyncResult)
    End Interface
End Namespace
