' Declares the client-side WCF contract for a dashboard service with four request/reply
' operations, each returning a DataSet. Every operation is offered both as a blocking method and
' as a Begin/End pair that shares its Action. A caller either calls the plain method and waits, or
' calls Begin with a callback and later passes the returned IAsyncResult to the matching End to
' get the DataSet. No state is kept between calls: each call carries the firm identifier and its
' own arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace CloudDashboard
    
    ''' <summary>
    ''' ConfigurationName is the key a client endpoint's contract setting must use to find this
    ''' interface, so renaming one side without the other makes channel creation fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudDashboard.ICloudDashboard")>  _
    Public Interface ICloudDashboard
        
        ''' <summary>
        ''' sMsg is ByRef, so the caller's value travels in the request and the value in the reply
        ''' overwrites the caller's variable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDashboard/Dashboard_KontaMjeseci", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_KontaMjeseciResponse")>  _
        Function Dashboard_KontaMjeseci(ByVal FirmaiD As String, ByVal nizKonta As String, ByVal kolikoMjeseci As Integer, ByVal Nacin As Short, ByRef sMsg As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Because AsyncPattern is set and the Action matches the blocking method, WCF maps this
        ''' Begin/End pair to the same operation rather than a second one, so both strings must stay
        ''' identical to the sync method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDashboard/Dashboard_KontaMjeseci", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_KontaMjeseciResponse")>  _
        Function BeginDashboard_KontaMjeseci(ByVal FirmaiD As String, ByVal nizKonta As String, ByVal kolikoMjeseci As Integer, ByVal Nacin As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The ByRef sMsg moves to End, ahead of the IAsyncResult, because its reply value exists
        ''' only once the call completes; pass the result returned by BeginDashboard_KontaMjeseci,
        ''' and any fault is rethrown here.
        ''' </summary>
        Function EndDashboard_KontaMjeseci(ByRef sMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDashboard/Dashboard_TopKupciDobavljaci", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_TopKupciDobavljaciResponse")>  _
        Function Dashboard_TopKupciDobavljaci(ByVal FirmaID As String, ByVal vrsta As Short) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDashboard/Dashboard_TopKupciDobavljaci", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_TopKupciDobavljaciResponse")>  _
        Function BeginDashboard_TopKupciDobavljaci(ByVal FirmaID As String, ByVal vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDashboard_TopKupciDobavljaci(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDashboard/Dashboard_ToDoList", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_ToDoListResponse")>  _
        Function Dashboard_ToDoList(ByVal FirmaID As String, ByVal ZaKoga As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDashboard/Dashboard_ToDoList", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_ToDoListResponse")>  _
        Function BeginDashboard_ToDoList(ByVal FirmaID As String, ByVal ZaKoga As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDashboard_ToDoList(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Only the firm identifier is sent, so everything in the returned DataSet is chosen by the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDashboard/Dashboard_Racuni", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_RacuniResponse")>  _
        Function Dashboard_Racuni(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDashboard/Dashboard_Racuni", ReplyAction:="http://tempuri.org/ICloudDashboard/Dashboard_RacuniResponse")>  _
        Function BeginDashboard_Racuni(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDashboard_Racuni(ByVal result As System.IAsyncResult) As System.Data.DataSet
    End Interface
   
End Namespace
