' Declares the client-side WCF contract through which the program calls a remote service to save
' several kinds of records. Each save operation appears three times: a blocking method, plus a
' Begin/End pair that splits the same call into starting it and collecting its result. The Begin
' method carries the same Action and ReplyAction as the blocking one, so both send the same SOAP
' message and the service cannot tell them apart. A caller using the pair must hand the
' IAsyncResult from Begin to the matching End, which returns what the blocking method would.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici3
    
    ''' <summary>
    ''' ConfigurationName is the contract name a client endpoint in the application configuration
    ''' must reference for a proxy or channel to bind to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudSifrarnici3.ICloudSifrarnici3")>  _
    Public Interface ICloudSifrarnici3
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici3/Snimi_MojaFirma", ReplyAction:="http://tempuri.org/ICloudSifrarnici3/Snimi_MojaFirmaResponse")>  _
        Function Snimi_MojaFirma(ByVal Firma As String, ByVal cFirma As classMojaFirma) As String
        
        ''' <summary>
        ''' AsyncPattern:=true tells WCF to treat this method and EndSnimi_MojaFirma as one
        ''' asynchronous operation rather than two separate ones; callback runs when the reply
        ''' arrives, and asyncState is handed back through the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici3/Snimi_MojaFirma", ReplyAction:="http://tempuri.org/ICloudSifrarnici3/Snimi_MojaFirmaResponse", AsyncPattern:=true)>  _
        Function BeginSnimi_MojaFirma(ByVal Firma As String, ByVal cFirma As classMojaFirma, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no OperationContract attribute because WCF pairs them with their Begin
        ''' method by name. An End call blocks until the reply arrives and rethrows any failure of
        ''' the call.
        ''' </summary>
        Function EndSnimi_MojaFirma(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici3/Snimi_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici3/Snimi_PartneriResponse")>  _
        Function Snimi_Partneri(ByVal request As LineWin.CloudSifrarnici3.SifReq3) As LineWin.CloudSifrarnici3.SifResp3Str
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici3/Snimi_Partneri", ReplyAction:="http://tempuri.org/ICloudSifrarnici3/Snimi_PartneriResponse", AsyncPattern:=true)>  _
        Function BeginSnimi_Partneri(ByVal request As LineWin.CloudSifrarnici3.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimi_Partneri(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici3.SifResp3Str
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici3/Snimi_ObrJed", ReplyAction:="http://tempuri.org/ICloudSifrarnici3/Snimi_ObrJedResponse")>  _
        Function Snimi_ObrJed(ByVal request As LineWin.CloudSifrarnici3.SifReq3) As LineWin.CloudSifrarnici3.SifResp3Str
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici3/Snimi_ObrJed", ReplyAction:="http://tempuri.org/ICloudSifrarnici3/Snimi_ObrJedResponse", AsyncPattern:=true)>  _
        Function BeginSnimi_ObrJed(ByVal request As LineWin.CloudSifrarnici3.SifReq3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimi_ObrJed(ByVal result As System.IAsyncResult) As LineWin.CloudSifrarnici3.SifResp3Str
        
    End Interface
    
End Namespace
