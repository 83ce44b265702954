' Service contract and event-args types that the client names and no file declared, rebuilt from the client's Implements clauses in the generated shape of the sibling proxies.
Option Strict Off
Option Explicit On


Namespace CloudSELDATRAGodisnji
    
    ''' <summary>
    ''' Declares the WCF contract for this service. Each operation appears twice: once as a blocking
    ''' call and once as a Begin/End pair marked AsyncPattern. The pair shares the blocking call's
    ''' Action and ReplyAction, so both forms send and receive the same messages, and the caller can
    ''' choose either one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudSELDATRAGodisnji.IcloudSELDATRAGodisnji")>  _
    Public Interface IcloudSELDATRAGodisnji
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateGrid", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateGridResponse")>  _
        Function GO_PopulateGrid(ByVal GRU As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Because AsyncPattern is true and the Action matches GO_PopulateGrid, WCF treats this as
        ''' the same operation and not as a second one. The callback runs when the reply arrives,
        ''' and asyncState comes back on the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateGrid", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateGridResponse")>  _
        Function BeginGO_PopulateGrid(ByVal GRU As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The End method has no attribute of its own, because WCF pairs it with
        ''' BeginGO_PopulateGrid by name. It must receive the IAsyncResult that Begin returned. It
        ''' blocks until the reply arrives and rethrows any fault from the call.
        ''' </summary>
        Function EndGO_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The method returns nothing but still declares a ReplyAction, so it is request-reply
        ''' rather than one-way. The caller waits for the reply, and a fault from the service
        ''' surfaces as an exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_DeleteIzvjestaj", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_DeleteIzvjestajResponse")>  _
        Sub GO_DeleteIzvjestaj(ByVal IzvjestajID As Integer)
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_DeleteIzvjestaj", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_DeleteIzvjestajResponse")>  _
        Function BeginGO_DeleteIzvjestaj(ByVal IzvjestajID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' The method returns nothing, but it still has to be called with Begin's result. Otherwise
        ''' the call is never completed and any error from it goes unobserved.
        ''' </summary>
        Sub EndGO_DeleteIzvjestaj(ByVal result As System.IAsyncResult)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_SaveIzvjestaj", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_SaveIzvjestajResponse")>  _
        Function GO_SaveIzvjestaj(ByVal IzvjestajID As Integer, ByVal GRU As String, ByVal RBR As Integer, ByVal Formula As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_SaveIzvjestaj", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_SaveIzvjestajResponse")>  _
        Function BeginGO_SaveIzvjestaj(ByVal IzvjestajID As Integer, ByVal GRU As String, ByVal RBR As Integer, ByVal Formula As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGO_SaveIzvjestaj(ByVal result As System.IAsyncResult) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_GetFormula", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_GetFormulaResponse")>  _
        Function GO_GetFormula(ByVal GRU As String, ByVal Rbr As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_GetFormula", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_GetFormulaResponse")>  _
        Function BeginGO_GetFormula(ByVal GRU As String, ByVal Rbr As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGO_GetFormula(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The method takes no parameters, so the Begin form below carries only the callback and
        ''' the state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateAll", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateAllResponse")>  _
        Function GO_PopulateAll() As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateAll", ReplyAction:="http://tempuri.org/IcloudSELDATRAGodisnji/GO_PopulateAllResponse")>  _
        Function BeginGO_PopulateAll(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGO_PopulateAll(ByVal result As System.IAsyncResult) As System.Data.DataSet
        
    End Interface
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous GO_PopulateGrid to a completed-event handler. The
    ''' exception, cancelled flag and user state go to the base class, and the reply values stay in
    ''' the results array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_PopulateGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array built when the call ends. Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception, cancelled flag and userState.
            ' RaiseExceptionIfNecessary checks these values before Result hands anything out.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' If the call was cancelled, this throws InvalidOperationException. If the call
                ' failed, it throws a TargetInvocationException that wraps the error. A handler
                ' must therefore check e.Error or e.Cancelled before reading Result, or the
                ' failure surfaces here.
                Me.RaiseExceptionIfNecessary
                ' A reply of Nothing comes back as Nothing. If the array holds something other
                ' than a DataSet at index 0, the cast throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same shape as the grid event args, but Result is the String that GO_SaveIzvjestaj
    ''' returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_SaveIzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same shape again, and Result is the formula string that GO_GetFormula returns.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_GetFormulaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same shape as the grid args, and Result is the DataSet from GO_PopulateAll.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_PopulateAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The same guard as in the other Result properties applies. A failed or cancelled
                ' call throws here instead of returning an empty DataSet.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
