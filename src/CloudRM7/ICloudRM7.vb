' Declares the WCF contract for the CloudRM7 endpoint, looked up in configuration as
' CloudRM7.ICloudRM7. It has two request/response operations, and each can be used as a blocking
' call or as a Begin/End pair on the same action. Both exchange message types from
' LineWin.CloudRM7 and return the same RobnoSnimiResponse type.
Option Strict On
Option Explicit On


Namespace CloudRM7
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRM7.ICloudRM7")>  _
    Public Interface ICloudRM7
        
        ''' <summary>
        ''' XmlSerializerFormat makes this operation use the XmlSerializer instead of the
        ''' DataContractSerializer, so the request and response types are mapped by their public
        ''' members and XML attributes. SupportFaults makes fault details use the XmlSerializer too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM7/SaveSta", ReplyAction:="http://tempuri.org/ICloudRM7/SaveStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveSta(ByVal request As LineWin.CloudRM7.RobnoSnimiStaRequest) As LineWin.CloudRM7.RobnoSnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM7/SaveSta", ReplyAction:="http://tempuri.org/ICloudRM7/SaveStaResponse")>  _
        Function BeginSaveSta(ByVal request As LineWin.CloudRM7.RobnoSnimiStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Blocks until the SaveSta reply for this IAsyncResult arrives, then returns it or
        ''' rethrows its fault.
        ''' </summary>
        Function EndSaveSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM7.RobnoSnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM7/RadniNalozi_OsvjeziNCMaterijala", ReplyAction:="http://tempuri.org/ICloudRM7/RadniNalozi_OsvjeziNCMaterijalaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RadniNalozi_OsvjeziNCMaterijala(ByVal request As LineWin.CloudRM7.RNRequest) As LineWin.CloudRM7.RobnoSnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM7/RadniNalozi_OsvjeziNCMaterijala", ReplyAction:="http://tempuri.org/ICloudRM7/RadniNalozi_OsvjeziNCMaterijalaResponse")>  _
        Function BeginRadniNalozi_OsvjeziNCMaterijala(ByVal request As LineWin.CloudRM7.RNRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndRadniNalozi_OsvjeziNCMaterijala(ByVal result As System.IAsyncResult) As LineWin.CloudRM7.RobnoSnimiResponse
    End Interface
End Namespace
