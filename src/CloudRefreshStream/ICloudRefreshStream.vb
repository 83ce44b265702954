' Declares the client-side WCF service contract for the refresh-stream service, in which each
' function maps to one SOAP operation identified by its Action and ReplyAction URIs. A proxy or
' channel built on this interface sends the request object as the message body and uses the reply
' action to match the response. Every operation takes a single request object; all return
' RemoteFileInfo except RM_Statistika4, which takes a StatistikaReq and returns a RemoteFileInfo2.
' Nothing here keeps state between calls, so each call is an independent request-reply exchange
' with no required order.
Namespace CloudRefreshStream
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of a client endpoint in configuration,
    ''' otherwise a client created from configuration finds no endpoint for this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRefreshStream.ICloudRefreshStream")>  _
    Public Interface ICloudRefreshStream
        
        ''' <summary>
        ''' Action and ReplyAction must match the service's contract exactly, because the service
        ''' selects the method to run by Action alone; a changed URI makes the call fail with an
        ''' unmatched-action fault instead of reaching the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_PripremniCjenovnik", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_PripremniCjenovnikResponse")>  _
        Function Refresh_SkladCijene_PripremniCjenovnik(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        ''' <summary>
        ''' This and Refresh_SkladCijene_Stream_GZip have identical request and return types, so the
        ''' Action URI is the only thing deciding which server operation handles the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_StreamResponse")>  _
        Function Refresh_SkladCijene_Stream(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_GZip", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_GZipResponse")>  _
        Function Refresh_SkladCijene_Stream_GZip(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        ''' <summary>
        ''' DownloadPolitike also shares the DownloadRequest-to-RemoteFileInfo signature, so
        ''' swapping which method a caller uses still compiles and only the Action changes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/DownloadPolitike", ReplyAction:="http://tempuri.org/ICloudRefreshStream/DownloadPolitikeResponse")>  _
        Function DownloadPolitike(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_CjenovniciDobav_Stream", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_CjenovniciDobav_StreamResponse")>  _
        Function Refresh_CjenovniciDobav_Stream(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_CjenovniciDobav_Jedan", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_CjenovniciDobav_JedanResponse")>  _
        Function Refresh_CjenovniciDobav_Jedan(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        ''' <summary>
        ''' The only operation using StatistikaReq and returning RemoteFileInfo2, so its result
        ''' cannot be handled by code written for the other operations' RemoteFileInfo.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/RM_Statistika4", ReplyAction:="http://tempuri.org/ICloudRefreshStream/RM_Statistika4Response")>  _
        Function RM_Statistika4(ByVal request As LineWin.CloudRefreshStream.StatistikaReq) As LineWin.CloudRefreshStream.RemoteFileInfo2
        
        ''' <summary>
        ''' The _Aktivni, _Neaktivni and _Aktivni_Jedan variants share the DownloadRequest signature
        ''' and differ only by their Action URIs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_Aktivni", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_AktivniResponse")>  _
        Function Refresh_SkladCijene_Stream_Aktivni(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_Neaktivni", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_NeaktivniResponse")>  _
        Function Refresh_SkladCijene_Stream_Neaktivni(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_Aktivni_Jedan", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_Stream_Aktivni_JedanResponse")>  _
        Function Refresh_SkladCijene_Stream_Aktivni_Jedan(ByVal request As LineWin.CloudRefreshStream.DownloadRequest) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_PripremniCjenovnik_Aktivni", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_PripremniCjenovnik_AktivniResponse")>  _
        Function Refresh_SkladCijene_PripremniCjenovnik_Aktivni(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo
        
        ''' <summary>
        ''' Both URIs are split with &amp; only for line length; the joined strings end in
        ''' PripremniCjenovnik_Neaktivni and PripremniCjenovnik_NeaktivniResponse, and any edit must
        ''' keep the concatenated result identical to the server's action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_PripremniCjenovnik_Neaktivn"& _ 
            "i", ReplyAction:="http://tempuri.org/ICloudRefreshStream/Refresh_SkladCijene_PripremniCjenovnik_NeaktivniResp"& _ 
            "onse")>  _
        Function Refresh_SkladCijene_PripremniCjenovnik_Neaktivni(ByVal request As LineWin.CloudRefreshStream.DownloadDobavCijene) As LineWin.CloudRefreshStream.RemoteFileInfo
        
    End Interface
    
End Namespace
