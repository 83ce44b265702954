' Carries the outcome of finished asynchronous Tenderi service calls, one class per operation.
' Each class takes the returned values as an object array and passes the error, cancel flag and
' user state to AsyncCompletedEventArgs. Every property calls RaiseExceptionIfNecessary before
' casting one slot, so reads throw after a failed or cancelled call. The populate and load classes
' pair a response string at slot 0 with a DataTable at slot 1. The save classes place a response
' string between two integers, and the delete classes return only a string.
Namespace CloudRMServisi

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_PopulateGridZagCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response text is in slot 0 and a DataTable in slot 1. The PopulateGridSta, TenderiOdobrenja
    ''' and Load classes below share this exact layout.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary()
            ' A DataSet or any other non-DataTable object here throws InvalidCastException, while
            ' Nothing comes back as Nothing.
            Return CType(Me.results(1), System.Data.DataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_PopulateGridStaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' The check runs before the cast, so after a cancelled call this throws
            ' InvalidOperationException rather than reading a possibly missing slot.
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class TenderiOdobrenja_PopulateGridStaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response text at 0 and DataTable at 1, the same as
    ''' Tenderi_PopulateGridStaCompletedEventArgs.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_LoadZagCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response text at 0 and DataTable at 1.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_LoadStaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Response text at 0 and DataTable at 1, mirroring Tenderi_LoadZagCompletedEventArgs.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataTable
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_SnimiZagCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Three slots: an Integer at 0 exposed as oldID, the response text at 1 and an Integer Result
    ''' at 2.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property oldID() As Integer
        Get
            Me.RaiseExceptionIfNecessary()
            ' Nothing in slot 0 reads as 0. For example, {5, "OK", 12} gives oldID 5, sOdgovor
            ' "OK" and Result 12.
            Return CType(Me.results(0), Integer)
        End Get
    End Property

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), String)
        End Get
    End Property

    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary()
            ' Result comes from the third slot, so an array with only two elements makes this
            ' throw IndexOutOfRangeException.
            Return CType(Me.results(2), Integer)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_SnimiStaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same three-slot layout as Tenderi_SnimiZagCompletedEventArgs, so code reading both can use
    ''' the same indices.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property oldID() As Integer
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), Integer)
        End Get
    End Property

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), String)
        End Get
    End Property

    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), Integer)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_DeleteZagCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A single string slot; no response text property is exposed separately.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Tenderi_DeleteStaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A single string slot, as in Tenderi_DeleteZagCompletedEventArgs.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' Result is read from slot 0. After a failed call it throws a
            ' TargetInvocationException wrapping the error before the array is touched.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

End Namespace
