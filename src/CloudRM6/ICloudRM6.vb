' Declares the client-side WCF service contract for the CloudRM6 endpoint. Each remote operation
' appears once as a blocking call and once as a Begin/End pair that reaches the same SOAP action
' without blocking. Callers get an implementation through a channel configured under the name
' CloudRM6.ICloudRM6. They then either call the synchronous method, or call Begin, keep the
' returned IAsyncResult and pass it to the matching End to collect the reply or rethrow a fault.
' Operations exchange DataSets, plain values or request and response types from LineWin.CloudRM6,
' and two of them also pass a string back through ByRef parameters.
Option Strict On
Option Explicit On


Namespace CloudRM6
    
    ''' <summary>
    ''' ConfigurationName is the key WCF matches against the contract attribute of an endpoint in
    ''' the application configuration, so changing it without changing the configuration makes the
    ''' endpoint lookup for this contract fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRM6.ICloudRM6")>  _
    Public Interface ICloudRM6
        
        ''' <summary>
        ''' The Action is the default tempuri namespace, the contract name and the operation name
        ''' joined by slashes, and ReplyAction adds Response to it. So PrijedlogVN is sent as
        ''' ICloudRM6/PrijedlogVN and its answer is expected as ICloudRM6/PrijedlogVNResponse, and
        ''' the service must dispatch on exactly these strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/PrijedlogVN", ReplyAction:="http://tempuri.org/ICloudRM6/PrijedlogVNResponse")>  _
        Function PrijedlogVN(ByVal request As LineWin.CloudRM6.RequestVN) As LineWin.CloudRM6.ResponseVN
        
        ''' <summary>
        ''' AsyncPattern marks this Begin method and the End method below as the asynchronous form
        ''' of the same operation: WCF pairs them by name, sends the same Action, runs callback when
        ''' the reply arrives and hands asyncState back through the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/PrijedlogVN", ReplyAction:="http://tempuri.org/ICloudRM6/PrijedlogVNResponse")>  _
        Function BeginPrijedlogVN(ByVal request As LineWin.CloudRM6.RequestVN, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Called with the IAsyncResult from BeginPrijedlogVN, it blocks until the reply is in and
        ''' returns the ResponseVN, or throws the communication error or fault the call produced. It
        ''' needs no OperationContract attribute because the Begin method already describes the
        ''' operation.
        ''' </summary>
        Function EndPrijedlogVN(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.ResponseVN
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/Knjizenje_Robno", ReplyAction:="http://tempuri.org/ICloudRM6/Knjizenje_RobnoResponse")>  _
        Function Knjizenje_Robno(ByVal request As LineWin.CloudRM6.KnjizenjeRequest) As LineWin.CloudRM6.RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/Knjizenje_Robno", ReplyAction:="http://tempuri.org/ICloudRM6/Knjizenje_RobnoResponse")>  _
        Function BeginKnjizenje_Robno(ByVal request As LineWin.CloudRM6.KnjizenjeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndKnjizenje_Robno(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.RobnoResponse
        
        ''' <summary>
        ''' FirmaID and the Short Skladiste travel as separate elements of the request body rather
        ''' than inside a message type. The DataSet reply is carried as XML with its schema, so the
        ''' client receives a new disconnected DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/Fakture_Knjizi_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM6/Fakture_Knjizi_PopulateGridResponse")>  _
        Function Fakture_Knjizi_PopulateGrid(ByVal FirmaID As String, ByVal Skladiste As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/Fakture_Knjizi_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM6/Fakture_Knjizi_PopulateGridResponse")>  _
        Function BeginFakture_Knjizi_PopulateGrid(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFakture_Knjizi_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Although declared as a Sub, this operation is not one-way: it has a ReplyAction, so the
        ''' caller waits for an empty reply and a server-side fault still surfaces as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/RMDokument_SetKnjizeno", ReplyAction:="http://tempuri.org/ICloudRM6/RMDokument_SetKnjizenoResponse")>  _
        Sub RMDokument_SetKnjizeno(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Short)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/RMDokument_SetKnjizeno", ReplyAction:="http://tempuri.org/ICloudRM6/RMDokument_SetKnjizenoResponse")>  _
        Function BeginRMDokument_SetKnjizeno(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns nothing, but must still be called to complete the asynchronous call and to
        ''' observe any fault.
        ''' </summary>
        Sub EndRMDokument_SetKnjizeno(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' The request type is spelled PopulateZagRequeestKratki and must match the type declared
        ''' in LineWin.CloudRM6. This operation and PopulateGridInvPeriodicneSta take different
        ''' request types but return the same RobnoResponseByte type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneZag", ReplyAction:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneZagResponse")>  _
        Function PopulateGridInvPeriodicneZag(ByVal request As LineWin.CloudRM6.PopulateZagRequeestKratki) As LineWin.CloudRM6.RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneZag", ReplyAction:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneZagResponse")>  _
        Function BeginPopulateGridInvPeriodicneZag(ByVal request As LineWin.CloudRM6.PopulateZagRequeestKratki, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridInvPeriodicneZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneSta", ReplyAction:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneStaResponse")>  _
        Function PopulateGridInvPeriodicneSta(ByVal request As LineWin.CloudRM6.PopulateInvPeriodicneReq) As LineWin.CloudRM6.RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneSta", ReplyAction:="http://tempuri.org/ICloudRM6/PopulateGridInvPeriodicneStaResponse")>  _
        Function BeginPopulateGridInvPeriodicneSta(ByVal request As LineWin.CloudRM6.PopulateInvPeriodicneReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridInvPeriodicneSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM6.RobnoResponseByte
        
        ''' <summary>
        ''' The caller's DataSet is serialized into the request, so any change the service makes to
        ''' it is not seen on the client; only the returned String comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/ProvjeraCrvenoVanjska", ReplyAction:="http://tempuri.org/ICloudRM6/ProvjeraCrvenoVanjskaResponse")>  _
        Function ProvjeraCrvenoVanjska(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/ProvjeraCrvenoVanjska", ReplyAction:="http://tempuri.org/ICloudRM6/ProvjeraCrvenoVanjskaResponse")>  _
        Function BeginProvjeraCrvenoVanjska(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndProvjeraCrvenoVanjska(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' sMsg is ByRef, so WCF sends its current value with the request and overwrites the
        ''' caller's variable with the value the service returns, alongside the DataSet result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/Vitrine_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM6/Vitrine_PopulateGridResponse")>  _
        Function Vitrine_PopulateGrid(ByVal FirmaID As String, ByRef sMsg As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/Vitrine_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRM6/Vitrine_PopulateGridResponse")>  _
        Function BeginVitrine_PopulateGrid(ByVal FirmaID As String, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' In the asynchronous form, the sMsg given to Begin only supplies the outgoing value. The
        ''' returned message arrives through this End method's ByRef sMsg, placed ahead of the
        ''' IAsyncResult, which must stay the last parameter.
        ''' </summary>
        Function EndVitrine_PopulateGrid(ByRef sMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' ID and the six string fields become separate request elements named after the
        ''' parameters, so renaming or reordering them changes the message the service receives. The
        ''' Integer result comes back together with the updated sMsg.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/Vitrine_Snimi", ReplyAction:="http://tempuri.org/ICloudRM6/Vitrine_SnimiResponse")>  _
        Function Vitrine_Snimi(ByVal FirmaID As String, ByRef sMsg As String, ByVal ID As Integer, ByVal SerBr As String, ByVal Vrsta As String, ByVal Tip As String, ByVal Status As String, ByVal Smjestaj As String, ByVal Napomena As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/Vitrine_Snimi", ReplyAction:="http://tempuri.org/ICloudRM6/Vitrine_SnimiResponse")>  _
        Function BeginVitrine_Snimi(ByVal FirmaID As String, ByRef sMsg As String, ByVal ID As Integer, ByVal SerBr As String, ByVal Vrsta As String, ByVal Tip As String, ByVal Status As String, ByVal Smjestaj As String, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Collects both the Integer result and the returned sMsg of a BeginVitrine_Snimi call.
        ''' </summary>
        Function EndVitrine_Snimi(ByRef sMsg As String, ByVal result As System.IAsyncResult) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/Vitrine_Brisi", ReplyAction:="http://tempuri.org/ICloudRM6/Vitrine_BrisiResponse")>  _
        Function Vitrine_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/Vitrine_Brisi", ReplyAction:="http://tempuri.org/ICloudRM6/Vitrine_BrisiResponse")>  _
        Function BeginVitrine_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndVitrine_Brisi(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' ZagID and the DataSet DSSta travel in one request, and the String return value is the
        ''' only thing that comes back; changes made to DSSta on the service side stay there.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM6/NarudzbeDob_RadniNalog", ReplyAction:="http://tempuri.org/ICloudRM6/NarudzbeDob_RadniNalogResponse")>  _
        Function NarudzbeDob_RadniNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSSta As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM6/NarudzbeDob_RadniNalog", ReplyAction:="http://tempuri.org/ICloudRM6/NarudzbeDob_RadniNalogResponse")>  _
        Function BeginNarudzbeDob_RadniNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DSSta As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndNarudzbeDob_RadniNalog(ByVal result As System.IAsyncResult) As String
    End Interface
End Namespace
