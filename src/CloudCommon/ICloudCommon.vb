Namespace CloudCommon
    
    ''' <summary>
    ''' ConfigurationName must match the contract attribute of the client endpoint in configuration.
    ''' Editing this string, not moving the VB namespace, is what breaks endpoint lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudCommon.ICloudCommon")>  _
    Public Interface ICloudCommon
        
        ''' <summary>
        ''' CloudStatus and Ping carry no request data and return a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/CloudStatus", ReplyAction:="http://tempuri.org/ICloudCommon/CloudStatusResponse")>  _
        Function CloudStatus() As String
        
        ''' <summary>
        ''' This Begin method shares the Action and ReplyAction of CloudStatus, and WCF folds the
        ''' pair into one operation, so the service sees no difference between the two call styles.
        ''' Its last two parameters are the callback invoked when the reply arrives and an
        ''' asyncState object that comes back through IAsyncResult.AsyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/CloudStatus", ReplyAction:="http://tempuri.org/ICloudCommon/CloudStatusResponse")>  _
        Function BeginCloudStatus(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End methods carry no OperationContract attribute; WCF binds each to its Begin method by
        ''' the name pattern. Renaming one without the other therefore makes contract loading fail.
        ''' An End call blocks if the reply has not yet arrived, and a fault from the service is
        ''' raised here rather than in Begin.
        ''' </summary>
        Function EndCloudStatus(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/ToDo_List", ReplyAction:="http://tempuri.org/ICloudCommon/ToDo_ListResponse")>  _
        Function ToDo_List(ByVal FirmaID As String, ByVal ZaKoga As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Begin variants list the blocking method's inputs first, in the same order, followed by
        ''' callback and asyncState. FirmaID and ZaKoga are sent when Begin is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/ToDo_List", ReplyAction:="http://tempuri.org/ICloudCommon/ToDo_ListResponse")>  _
        Function BeginToDo_List(ByVal FirmaID As String, ByVal ZaKoga As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndToDo_List(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/ToDo_Snimi", ReplyAction:="http://tempuri.org/ICloudCommon/ToDo_SnimiResponse")>  _
        Function ToDo_Snimi(ByVal FirmaID As String, ByVal DSS As System.Data.DataSet, ByVal iNacin As Short) As Boolean
        
        ''' <summary>
        ''' The DataSet is serialized when Begin is called. Changing it before End returns does not
        ''' alter what was sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/ToDo_Snimi", ReplyAction:="http://tempuri.org/ICloudCommon/ToDo_SnimiResponse")>  _
        Function BeginToDo_Snimi(ByVal FirmaID As String, ByVal DSS As System.Data.DataSet, ByVal iNacin As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndToDo_Snimi(ByVal result As System.IAsyncResult) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/ToDo_Load", ReplyAction:="http://tempuri.org/ICloudCommon/ToDo_LoadResponse")>  _
        Function ToDo_Load(ByVal FIrmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/ToDo_Load", ReplyAction:="http://tempuri.org/ICloudCommon/ToDo_LoadResponse")>  _
        Function BeginToDo_Load(ByVal FIrmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndToDo_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Test takes FirmaID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/Test", ReplyAction:="http://tempuri.org/ICloudCommon/TestResponse")>  _
        Function Test(ByVal FirmaID As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/Test", ReplyAction:="http://tempuri.org/ICloudCommon/TestResponse")>  _
        Function BeginTest(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndTest(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' GetSQLDate returns a Date and passes sMessage ByRef, so the caller also receives
        ''' whatever string the reply puts into sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/GetSQLDate", ReplyAction:="http://tempuri.org/ICloudCommon/GetSQLDateResponse")>  _
        Function GetSQLDate(ByRef sMessage As String) As Date
        
        ''' <summary>
        ''' For ByRef parameters the split is asymmetric. Begin takes sMessage so that its current
        ''' value is sent, and End takes it again ByRef, placed before the IAsyncResult, to receive
        ''' the reply's value. For example, BeginGetSQLDate(msg, cb, Nothing) sends msg, and a later
        ''' EndGetSQLDate(msg, ar) returns the Date and overwrites msg.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/GetSQLDate", ReplyAction:="http://tempuri.org/ICloudCommon/GetSQLDateResponse")>  _
        Function BeginGetSQLDate(ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGetSQLDate(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Date
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/Ping", ReplyAction:="http://tempuri.org/ICloudCommon/PingResponse")>  _
        Function Ping() As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/Ping", ReplyAction:="http://tempuri.org/ICloudCommon/PingResponse")>  _
        Function BeginPing(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPing(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Statistika_Snimi sends FirmaID, ID_0AsNew, Naziv, Radio, Modul and a Byte array and
        ''' returns an Integer. Statistika_Load returns a Byte array and a Short Radio, the same
        ''' types that Snimi sends as Data and Radio.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/Statistika_Snimi", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_SnimiResponse")>  _
        Function Statistika_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Radio As Short, ByVal Modul As Short, ByVal Data() As Byte) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/Statistika_Snimi", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_SnimiResponse")>  _
        Function BeginStatistika_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Radio As Short, ByVal Modul As Short, ByVal Data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' Radio is ByRef, so the caller's value is sent with the request and replaced by the
        ''' reply's value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/Statistika_Load", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_LoadResponse")>  _
        Function Statistika_Load(ByVal FirmaID As String, ByVal ID As Integer, ByRef Radio As Short) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/Statistika_Load", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_LoadResponse")>  _
        Function BeginStatistika_Load(ByVal FirmaID As String, ByVal ID As Integer, ByRef Radio As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' Radio comes before the IAsyncResult here, following the rule that End lists the ByRef
        ''' outputs first.
        ''' </summary>
        Function EndStatistika_Load(ByRef Radio As Short, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Statistika_Combo takes FirmaID and a Short ZaModul and returns a DataSet, with no
        ''' sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/Statistika_Combo", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_ComboResponse")>  _
        Function Statistika_Combo(ByVal FirmaID As String, ByVal ZaModul As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/Statistika_Combo", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_ComboResponse")>  _
        Function BeginStatistika_Combo(ByVal FirmaID As String, ByVal ZaModul As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_Combo(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Statistika_BrisiDefiniciju takes FirmaID and an Integer ID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/Statistika_BrisiDefiniciju", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_BrisiDefinicijuResponse")>  _
        Function Statistika_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/Statistika_BrisiDefiniciju", ReplyAction:="http://tempuri.org/ICloudCommon/Statistika_BrisiDefinicijuResponse")>  _
        Function BeginStatistika_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistika_BrisiDefiniciju(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' IsOneWay makes the client return as soon as the message is handed to the transport.
        ''' There is no ReplyAction, the method must be a Sub, and an exception the service raises
        ''' while handling DetaljiGreske never reaches the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, Action:="http://tempuri.org/ICloudCommon/PrijavaGreske")>  _
        Sub PrijavaGreske(ByVal DetaljiGreske As String)
        
        ''' <summary>
        ''' The one-way Begin still returns an IAsyncResult, and EndPrijavaGreske is a Sub because
        ''' there is nothing to return. End completes once the send does, not once the service has
        ''' processed the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(IsOneWay:=true, AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/PrijavaGreske")>  _
        Function BeginPrijavaGreske(ByVal DetaljiGreske As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Sub EndPrijavaGreske(ByVal result As System.IAsyncResult)
        
        ''' <summary>
        ''' SQLExport_Procedure, SQLExportPivot_Procedure, SQLExportTree_Procedure,
        ''' SQLExportEDI_Procedure and ProvjeraPrijenosnica share one shape: FirmaID in, a DataSet
        ''' out, and sMessage passed both ways.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExport_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExport_ProcedureResponse")>  _
        Function SQLExport_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExport_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExport_ProcedureResponse")>  _
        Function BeginSQLExport_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExport_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The _Procedura operations take a Procedura string and a DSPars DataSet. The contract
        ''' does not fix the tables or columns of DSPars, so what the caller builds must match what
        ''' the service reads for that Procedura.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExport_Procedura", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExport_ProceduraResponse")>  _
        Function SQLExport_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Procedura, DSPars and the current sMessage are all sent at Begin. Only sMessage and the
        ''' DataSet come back, through End.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExport_Procedura", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExport_ProceduraResponse")>  _
        Function BeginSQLExport_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExport_Procedura(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportPivot_ProcedureResponse")>  _
        Function SQLExportPivot_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same shape as SQLExport_Procedure: the Begin variant sends sMessage, and
        ''' EndSQLExportPivot_Procedure receives it back before the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportPivot_ProcedureResponse")>  _
        Function BeginSQLExportPivot_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExportPivot_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExportTree_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportTree_ProcedureResponse")>  _
        Function SQLExportTree_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SQLExportTree_Procedure likewise returns a DataSet and a refreshed sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExportTree_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportTree_ProcedureResponse")>  _
        Function BeginSQLExportTree_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExportTree_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' SQLExportTree_Procedura_Byte returns two payloads: a Byte array as the return value and
        ''' a DataSet through ByRef DS. Because DS is ByRef, whatever DataSet the caller holds in it
        ''' is also sent with the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExportTree_Procedura_Byte", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportTree_Procedura_ByteResponse")>  _
        Function SQLExportTree_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef DS As System.Data.DataSet, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExportTree_Procedura_Byte", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportTree_Procedura_ByteResponse")>  _
        Function BeginSQLExportTree_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' DS and sMessage come before the IAsyncResult in the same order as the blocking
        ''' signature, so swapping them breaks binding to the Begin method.
        ''' </summary>
        Function EndSQLExportTree_Procedura_Byte(ByRef DS As System.Data.DataSet, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' SQLExportEDI_Procedure returns a DataSet with sMessage, while its _Procedura counterpart
        ''' returns only a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExportEDI_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportEDI_ProcedureResponse")>  _
        Function SQLExportEDI_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExportEDI_Procedure", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportEDI_ProcedureResponse")>  _
        Function BeginSQLExportEDI_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExportEDI_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' SQLExportEDI_Procedura has no sMessage parameter, so its String result and any fault are
        ''' the only outputs; EndSQLExportEDI_Procedura accordingly takes only the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExportEDI_Procedura", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportEDI_ProceduraResponse")>  _
        Function SQLExportEDI_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExportEDI_Procedura", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportEDI_ProceduraResponse")>  _
        Function BeginSQLExportEDI_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExportEDI_Procedura(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' StatistikaUD_Snimi matches Statistika_Snimi except that it has no Radio parameter, and
        ''' it likewise returns an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/StatistikaUD_Snimi", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_SnimiResponse")>  _
        Function StatistikaUD_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Modul As Short, ByVal Data() As Byte) As Integer
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/StatistikaUD_Snimi", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_SnimiResponse")>  _
        Function BeginStatistikaUD_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Modul As Short, ByVal Data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistikaUD_Snimi(ByVal result As System.IAsyncResult) As Integer
        
        ''' <summary>
        ''' StatistikaUD_Load has no ByRef output, unlike Statistika_Load, so its End method takes
        ''' only the IAsyncResult and yields just the Byte array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/StatistikaUD_Load", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_LoadResponse")>  _
        Function StatistikaUD_Load(ByVal FirmaID As String, ByVal ID As Integer) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/StatistikaUD_Load", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_LoadResponse")>  _
        Function BeginStatistikaUD_Load(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistikaUD_Load(ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' StatistikaUD_BrisiDefiniciju and StatistikaUD_Combo mirror their Statistika counterparts
        ''' in arguments and results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/StatistikaUD_BrisiDefiniciju", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_BrisiDefinicijuResponse")>  _
        Function StatistikaUD_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/StatistikaUD_BrisiDefiniciju", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_BrisiDefinicijuResponse")>  _
        Function BeginStatistikaUD_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistikaUD_BrisiDefiniciju(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/StatistikaUD_Combo", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_ComboResponse")>  _
        Function StatistikaUD_Combo(ByVal FirmaID As String, ByVal ZaModul As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/StatistikaUD_Combo", ReplyAction:="http://tempuri.org/ICloudCommon/StatistikaUD_ComboResponse")>  _
        Function BeginStatistikaUD_Combo(ByVal FirmaID As String, ByVal ZaModul As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndStatistikaUD_Combo(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The Pivot _T1 and _T2 operations take the same FirmaID, Procedura, DSPars and sMessage.
        ''' _T1 returns a DataSet and _T2 returns a Byte array.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T1", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T1Response")>  _
        Function SQLExportPivot_Procedura_T1(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T1", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T1Response")>  _
        Function BeginSQLExportPivot_Procedura_T1(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExportPivot_Procedura_T1(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T2", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T2Response")>  _
        Function SQLExportPivot_Procedura_T2(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' Because _T2 returns a Byte array, its content format is not described by the contract
        ''' and must be decoded as the service encodes it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T2", ReplyAction:="http://tempuri.org/ICloudCommon/SQLExportPivot_Procedura_T2Response")>  _
        Function BeginSQLExportPivot_Procedura_T2(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSQLExportPivot_Procedura_T2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' ProvjeraPrijenosnica takes only FirmaID and the ByRef sMessage and returns a DataSet,
        ''' following the same pattern as the SQLExport_Procedure group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudCommon/ProvjeraPrijenosnica", ReplyAction:="http://tempuri.org/ICloudCommon/ProvjeraPrijenosnicaResponse")>  _
        Function ProvjeraPrijenosnica(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudCommon/ProvjeraPrijenosnica", ReplyAction:="http://tempuri.org/ICloudCommon/ProvjeraPrijenosnicaResponse")>  _
        Function BeginProvjeraPrijenosnica(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' As with every ByRef output here, sMessage is listed before the IAsyncResult in End, and
        ''' the value the caller passed to Begin is not the value End hands back.
        ''' </summary>
        Function EndProvjeraPrijenosnica(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
    End Interface
    
End Namespace
