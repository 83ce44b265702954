' Declares the client-side WCF service contract for four remote operations. Each operation is
' offered both as a blocking call and as a Begin/End pair in the asynchronous programming model. A
' proxy built from this interface serializes the request object, sends it to the service and
' returns the deserialized response. Both forms of one operation carry the same SOAP action, so
' they send identical messages and differ only in how the caller waits. Every Begin call must be
' completed by the matching End call, using the IAsyncResult that Begin returned.
Option Strict On
Option Explicit On


Namespace CloudRM2
    
    ''' <summary>
    ''' ConfigurationName is the contract name that an endpoint in the application configuration
    ''' must name for a client or channel of this interface to be created. Renaming it without
    ''' updating the configuration makes endpoint lookup fail at runtime.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRM2.ICloudRM2")>  _
    Public Interface ICloudRM2
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF serialize this operation's messages with XmlSerializer
        ''' instead of DataContractSerializer. SupportFaults:=true applies the same serializer to
        ''' fault details, so request, response and fault types must all be
        ''' XmlSerializer-compatible.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM2/SaveZag", ReplyAction:="http://tempuri.org/ICloudRM2/SaveZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveZag(ByVal request As LineWin.CloudRM2.RobnoSnimiZagRequest) As LineWin.CloudRM2.RobnoSnimiResponse
        
        ''' <summary>
        ''' AsyncPattern:=true, together with the same Action as SaveZag, makes WCF treat
        ''' BeginSaveZag and EndSaveZag as the asynchronous form of that one operation, not as a
        ''' second operation. The callback runs when the reply arrives, and asyncState comes back
        ''' through IAsyncResult.AsyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM2/SaveZag", ReplyAction:="http://tempuri.org/ICloudRM2/SaveZagResponse")>  _
        Function BeginSaveZag(ByVal request As LineWin.CloudRM2.RobnoSnimiZagRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Blocks until the reply for the given IAsyncResult is available, then returns the
        ''' response. Any fault or communication error from the call is thrown here, not from Begin.
        ''' </summary>
        Function EndSaveZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.RobnoSnimiResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM2/EMI_Predracuni_Stavke_Excel", ReplyAction:="http://tempuri.org/ICloudRM2/EMI_Predracuni_Stavke_ExcelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function EMI_Predracuni_Stavke_Excel(ByVal request As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest) As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM2/EMI_Predracuni_Stavke_Excel", ReplyAction:="http://tempuri.org/ICloudRM2/EMI_Predracuni_Stavke_ExcelResponse")>  _
        Function BeginEMI_Predracuni_Stavke_Excel(ByVal request As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndEMI_Predracuni_Stavke_Excel(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.EMI_Predracuni_Stavke_ExcelResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM2/SaveKorpuQuantum", ReplyAction:="http://tempuri.org/ICloudRM2/SaveKorpuQuantumResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SaveKorpuQuantum(ByVal request As LineWin.CloudRM2.SaveKorpuQuantumRequest) As LineWin.CloudRM2.SaveKorpuQuantumResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM2/SaveKorpuQuantum", ReplyAction:="http://tempuri.org/ICloudRM2/SaveKorpuQuantumResponse")>  _
        Function BeginSaveKorpuQuantum(ByVal request As LineWin.CloudRM2.SaveKorpuQuantumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSaveKorpuQuantum(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.SaveKorpuQuantumResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM2/PripremiUpdatePricesQuantum", ReplyAction:="http://tempuri.org/ICloudRM2/PripremiUpdatePricesQuantumResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PripremiUpdatePricesQuantum(ByVal request As LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest) As LineWin.CloudRM2.PripremiUpdatePricesQuantumResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM2/PripremiUpdatePricesQuantum", ReplyAction:="http://tempuri.org/ICloudRM2/PripremiUpdatePricesQuantumResponse")>  _
        Function BeginPripremiUpdatePricesQuantum(ByVal request As LineWin.CloudRM2.PripremiUpdatePricesQuantumRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPripremiUpdatePricesQuantum(ByVal result As System.IAsyncResult) As LineWin.CloudRM2.PripremiUpdatePricesQuantumResponse
    End Interface
End Namespace
