' Declares the WCF client contract for a larger set of operations, each offered as a blocking call
' and as a Begin/End asynchronous pair sharing one SOAP action. Some operations wrap their input
' in a single request object and return a response object. Others take loose arguments such as a
' firm identifier string, integers, a Decimal, a Guid or a DataTable, and return a String or a
' DataSet. Several request types are shared: PopulateZagRequeest feeds four grid-loading
' operations and PopulateStavkeRequest feeds three. All operations use XmlSerializer formatting,
' so every parameter and return type must serialize under it.
Option Strict On
Option Explicit On


Namespace CloudRM4
    
    ''' <summary>
    ''' ConfigurationName must match the contract named by an endpoint in the application
    ''' configuration; otherwise a client of this interface cannot find its endpoint settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRM4.ICloudRM4")>  _
    Public Interface ICloudRM4
        
        ''' <summary>
        ''' ZbirnaFiskalizacijaCifre and ZbirnaFiskalizacijaBF take different request types but
        ''' return the same ZbirnaFiskalizacijaResp. Code that reads the response can therefore be
        ''' shared between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaCifre", ReplyAction:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaCifreResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirnaFiskalizacijaCifre(ByVal request As LineWin.CloudRM4.ZbirnaFiskReq) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp
        
        ''' <summary>
        ''' Starts ZbirnaFiskalizacijaCifre without blocking. The returned IAsyncResult must later
        ''' be passed to EndZbirnaFiskalizacijaCifre to obtain the response or the error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaCifre", ReplyAction:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaCifreResponse")>  _
        Function BeginZbirnaFiskalizacijaCifre(ByVal request As LineWin.CloudRM4.ZbirnaFiskReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Waits for the call started by BeginZbirnaFiskalizacijaCifre to finish if it has not yet
        ''' done so. Faults raised by the service surface as exceptions here.
        ''' </summary>
        Function EndZbirnaFiskalizacijaCifre(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp
        
        ''' <summary>
        ''' Uses ZbirnaFiskBFReq as its request, which differs from the Cifre variant, while sharing
        ''' its action layout and response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaBF", ReplyAction:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaBFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirnaFiskalizacijaBF(ByVal request As LineWin.CloudRM4.ZbirnaFiskBFReq) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaBF", ReplyAction:="http://tempuri.org/ICloudRM4/ZbirnaFiskalizacijaBFResponse")>  _
        Function BeginZbirnaFiskalizacijaBF(ByVal request As LineWin.CloudRM4.ZbirnaFiskBFReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndZbirnaFiskalizacijaBF(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.ZbirnaFiskalizacijaResp
        
        ''' <summary>
        ''' PopulateGridFaktZagByte, PopulateGridManagerIsporukaByte and PopulateGridSchZagByte all
        ''' take PopulateZagRequeest and return RobnoResponseByte. PopulateGridPrijenosniceZag takes
        ''' the same request but returns RobnoResponse. Changing PopulateZagRequeest therefore
        ''' affects all four operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridFaktZagByte", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridFaktZagByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridFaktZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridFaktZagByte", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridFaktZagByteResponse")>  _
        Function BeginPopulateGridFaktZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridFaktZagByte(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseByte
        
        ''' <summary>
        ''' Same request type as the Byte-suffixed grid loaders, but the reply is RobnoResponse
        ''' rather than RobnoResponseByte, so its result must be read differently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceZag", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridPrijenosniceZag(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceZag", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceZagResponse")>  _
        Function BeginPopulateGridPrijenosniceZag(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridPrijenosniceZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse
        
        ''' <summary>
        ''' PopulateStavkeRequest is shared by PopulateGridFaktNP, PopulateGridFaktSta and
        ''' PopulateGridSchSta. All three return RobnoResponse, so they have the same shape on the
        ''' wire apart from their action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridFaktNP", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridFaktNPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridFaktNP(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest) As LineWin.CloudRM4.RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridFaktNP", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridFaktNPResponse")>  _
        Function BeginPopulateGridFaktNP(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridFaktNP(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse
        
        ''' <summary>
        ''' Follows the same request and RobnoResponseByte reply pattern as PopulateGridFaktZagByte.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridManagerIsporukaByte", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridManagerIsporukaByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridManagerIsporukaByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridManagerIsporukaByte", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridManagerIsporukaByteResponse")>  _
        Function BeginPopulateGridManagerIsporukaByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridManagerIsporukaByte(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridFaktSta", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridFaktStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridFaktSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest) As LineWin.CloudRM4.RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridFaktSta", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridFaktStaResponse")>  _
        Function BeginPopulateGridFaktSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridFaktSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse
        
        ''' <summary>
        ''' This is the only operation here that takes RobnoStavkeRequest3 and returns
        ''' RobnoResponseDS. It cannot be swapped with the PopulateStavkeRequest-based loaders.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceSta", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridPrijenosniceSta(ByVal request As LineWin.CloudRM4.RobnoStavkeRequest3) As LineWin.CloudRM4.RobnoResponseDS
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceSta", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridPrijenosniceStaResponse")>  _
        Function BeginPopulateGridPrijenosniceSta(ByVal request As LineWin.CloudRM4.RobnoStavkeRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridPrijenosniceSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseDS
        
        ''' <summary>
        ''' Unlike the request-object operations, FirmaID and DT travel as separate parts of the
        ''' message, and the reply is a plain String. DataTable implements IXmlSerializable, which
        ''' is how XmlSerializer can carry it here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/SnimiStaDT", ReplyAction:="http://tempuri.org/ICloudRM4/SnimiStaDTResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SnimiStaDT(ByVal FirmaID As String, ByVal DT As System.Data.DataTable) As String
        
        ''' <summary>
        ''' In the asynchronous form, the operation's own arguments come first and callback and
        ''' asyncState are appended last; the same order holds for every Begin method with loose
        ''' parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/SnimiStaDT", ReplyAction:="http://tempuri.org/ICloudRM4/SnimiStaDTResponse")>  _
        Function BeginSnimiStaDT(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiStaDT(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes the same FirmaID and DataTable arguments as SnimiStaDT plus an Integer ZagID,
        ''' under its own action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/SnimiStaDT_SaBrisanjem", ReplyAction:="http://tempuri.org/ICloudRM4/SnimiStaDT_SaBrisanjemResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SnimiStaDT_SaBrisanjem(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal ZagID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/SnimiStaDT_SaBrisanjem", ReplyAction:="http://tempuri.org/ICloudRM4/SnimiStaDT_SaBrisanjemResponse")>  _
        Function BeginSnimiStaDT_SaBrisanjem(ByVal FirmaID As String, ByVal DT As System.Data.DataTable, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiStaDT_SaBrisanjem(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' No table is sent here: the call carries only two Integer identifiers, a Decimal, a Guid
        ''' and FirmaID, and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/SnimiStaPrekoCopy", ReplyAction:="http://tempuri.org/ICloudRM4/SnimiStaPrekoCopyResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SnimiStaPrekoCopy(ByVal FirmaID As String, ByVal oldID As Integer, ByVal NewZagID As Integer, ByVal Koeficijent As Decimal, ByVal UserID As System.Guid) As String
        
        ''' <summary>
        ''' Argument order must match the synchronous SnimiStaPrekoCopy exactly, with callback and
        ''' asyncState following UserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/SnimiStaPrekoCopy", ReplyAction:="http://tempuri.org/ICloudRM4/SnimiStaPrekoCopyResponse")>  _
        Function BeginSnimiStaPrekoCopy(ByVal FirmaID As String, ByVal oldID As Integer, ByVal NewZagID As Integer, ByVal Koeficijent As Decimal, ByVal UserID As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSnimiStaPrekoCopy(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Another PopulateZagRequeest to RobnoResponseByte operation, distinguished from the
        ''' others only by its action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridSchZagByte", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridSchZagByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridSchZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest) As LineWin.CloudRM4.RobnoResponseByte
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridSchZagByte", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridSchZagByteResponse")>  _
        Function BeginPopulateGridSchZagByte(ByVal request As LineWin.CloudRM4.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridSchZagByte(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponseByte
        
        ''' <summary>
        ''' Uses the shared PopulateStavkeRequest and returns RobnoResponse, like PopulateGridFaktNP
        ''' and PopulateGridFaktSta.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/PopulateGridSchSta", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridSchStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridSchSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest) As LineWin.CloudRM4.RobnoResponse
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/PopulateGridSchSta", ReplyAction:="http://tempuri.org/ICloudRM4/PopulateGridSchStaResponse")>  _
        Function BeginPopulateGridSchSta(ByVal request As LineWin.CloudRM4.PopulateStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPopulateGridSchSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM4.RobnoResponse
        
        ''' <summary>
        ''' Returns a DataSet directly instead of a response object. FaktureSch_LoadZag,
        ''' FaktureSch_LoadSta and FaktureSch_CboSifre all take FirmaID, and the first two add one
        ''' Integer identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/FaktureSch_LoadZag", ReplyAction:="http://tempuri.org/ICloudRM4/FaktureSch_LoadZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureSch_LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/FaktureSch_LoadZag", ReplyAction:="http://tempuri.org/ICloudRM4/FaktureSch_LoadZagResponse")>  _
        Function BeginFaktureSch_LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFaktureSch_LoadZag(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Same shape as FaktureSch_LoadZag, but its Integer argument is named StaID, so callers
        ''' must pass the matching identifier.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/FaktureSch_LoadSta", ReplyAction:="http://tempuri.org/ICloudRM4/FaktureSch_LoadStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureSch_LoadSta(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/FaktureSch_LoadSta", ReplyAction:="http://tempuri.org/ICloudRM4/FaktureSch_LoadStaResponse")>  _
        Function BeginFaktureSch_LoadSta(ByVal FirmaID As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndFaktureSch_LoadSta(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only FirmaID and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRM4/FaktureSch_CboSifre", ReplyAction:="http://tempuri.org/ICloudRM4/FaktureSch_CboSifreResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktureSch_CboSifre(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Starts FaktureSch_CboSifre asynchronously; EndFaktureSch_CboSifre must be called with
        ''' the returned IAsyncResult to obtain the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudRM4/FaktureSch_CboSifre", ReplyAction:="http://tempuri.org/ICloudRM4/FaktureSch_CboSifreResponse")>  _
        Function BeginFaktureSch_CboSifre(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Returns the DataSet deserialized from the reply, or throws the fault or communication
        ''' error from the call.
        ''' </summary>
        Function EndFaktureSch_CboSifre(ByVal result As System.IAsyncResult) As System.Data.DataSet
    End Interface
End Namespace
