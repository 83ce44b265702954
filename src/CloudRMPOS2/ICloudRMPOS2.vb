' Declares the WCF contract for the CloudRMPOS2 endpoint. It has three request/response operations
' and two one-way operations, each callable synchronously or through a Begin/End pair sharing its
' action. Each synchronous method uses the XmlSerializer with fault support for its
' LineWin.CloudRMPOS2 message types. The one-way calls return as soon as their message is sent, so
' code that needs confirmation has to use one of the operations that has a reply.
Option Strict On
Option Explicit On


Namespace CloudRMPOS2
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMPOS2.ICloudRMPOS2")>  _
    Public Interface ICloudRMPOS2
        
        ''' <summary>
        ''' SaveZag reuses the operation name from the CloudRMPOS contract, but its Action carries
        ''' the ICloudRMPOS2 contract name and its types come from LineWin.CloudRMPOS2, so the two
        ''' contracts cannot be swapped for each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMPOS2/SaveZag", ReplyAction:="http://tempuri.org/ICloudRMPOS2/SaveZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveZag(ByVal request As LineWin.CloudRMPOS2.RobnoSnimiZagSta) As LineWin.CloudRMPOS2.RobnoSnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOS2/SaveZag", ReplyAction:="http://tempuri.org/ICloudRMPOS2/SaveZagResponse")>  _
        Function BeginSaveZag(ByVal request As LineWin.CloudRMPOS2.RobnoSnimiZagSta, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSaveZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS2.RobnoSnimiResponse
        
        ''' <summary>
        ''' One-way: TotaliReq is sent with no reply, so neither success nor a service-side error is
        ''' visible to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMPOS2/SnimiTotalizatore"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub SnimiTotalizatore(ByVal request As LineWin.CloudRMPOS2.TotaliReq)
        
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOS2/SnimiTotalizatore")>  _
        Function BeginSnimiTotalizatore(ByVal request As LineWin.CloudRMPOS2.TotaliReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndSnimiTotalizatore(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The request parameter's type shares the operation's name, OznaciPredracunIzPOSa, and
        ''' like SnimiTotalizatore the call is one-way with no result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudRMPOS2/OznaciPredracunIzPOSa"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Sub OznaciPredracunIzPOSa(ByVal request As LineWin.CloudRMPOS2.OznaciPredracunIzPOSa)
        
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOS2/OznaciPredracunIzPOSa")>  _
        Function BeginOznaciPredracunIzPOSa(ByVal request As LineWin.CloudRMPOS2.OznaciPredracunIzPOSa, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndOznaciPredracunIzPOSa(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' A request/response call: the caller waits for the VauceriRespon message, and faults come
        ''' back as exceptions decoded with the XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMPOS2/POS_VauceriDajStatus", ReplyAction:="http://tempuri.org/ICloudRMPOS2/POS_VauceriDajStatusResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_VauceriDajStatus(ByVal request As LineWin.CloudRMPOS2.VauceriReq) As LineWin.CloudRMPOS2.VauceriRespon
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOS2/POS_VauceriDajStatus", ReplyAction:="http://tempuri.org/ICloudRMPOS2/POS_VauceriDajStatusResponse")>  _
        Function BeginPOS_VauceriDajStatus(ByVal request As LineWin.CloudRMPOS2.VauceriReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPOS_VauceriDajStatus(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS2.VauceriRespon
        
        ''' <summary>
        ''' Returns a RacuniResp for the RacuniReq sent. Unlike the one-way calls in this contract,
        ''' the caller blocks until the service answers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMPOS2/POS_ProvjeraRacuna_KrajSmjene", ReplyAction:="http://tempuri.org/ICloudRMPOS2/POS_ProvjeraRacuna_KrajSmjeneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function POS_ProvjeraRacuna_KrajSmjene(ByVal request As LineWin.CloudRMPOS2.RacuniReq) As LineWin.CloudRMPOS2.RacuniResp
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRMPOS2/POS_ProvjeraRacuna_KrajSmjene", ReplyAction:="http://tempuri.org/ICloudRMPOS2/POS_ProvjeraRacuna_KrajSmjeneResponse")>  _
        Function BeginPOS_ProvjeraRacuna_KrajSmjene(ByVal request As LineWin.CloudRMPOS2.RacuniReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Must be called with the IAsyncResult from BeginPOS_ProvjeraRacuna_KrajSmjene to obtain
        ''' the RacuniResp or the fault.
        ''' </summary>
        Function EndPOS_ProvjeraRacuna_KrajSmjene(ByVal result As System.IAsyncResult) As LineWin.CloudRMPOS2.RacuniResp
    End Interface
End Namespace
