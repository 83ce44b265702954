' Holds the outcome of finished asynchronous CloudRMServisi service calls, with one completion
' class per operation. Each class gets an object array of returned values along with the error,
' cancel flag and user state. It hands the last three to AsyncCompletedEventArgs and keeps the
' array itself. Every property first calls RaiseExceptionIfNecessary, so reading a value after a
' failed or cancelled call throws instead of returning data. It then casts one fixed slot of the
' array. In each class Result reads the highest slot used, while named values such as sMessage,
' sOdgovor or odgovor read the lower slots.
Namespace CloudRMServisi

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Report_PrometArtikalaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 carries the message text and slot 1 the DataSet. The array is the one passed in, not
    ''' a copy, so later changes the caller makes to it show through both properties.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Only the error, cancel flag and user state go to the base class; results stays here. When
    ''' exception is not Nothing or cancelled is True, the array may be Nothing or short, but the
    ''' properties never index it then, because RaiseExceptionIfNecessary throws first.
    ''' </summary>
    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Nothing is checked or cast at construction time; each property does its own check and
        ' cast on every read.
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            ' Throws a TargetInvocationException wrapping the stored error, or an
            ' InvalidOperationException when the call was cancelled, so the message is reachable
            ' only after a successful call.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' CType returns Nothing when slot 1 is Nothing and throws InvalidCastException when it
            ' holds something other than a DataSet. A one-element array makes this index throw
            ' IndexOutOfRangeException.
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Report_ProizvedeniArtikliCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Unlike most neighbouring classes, this array has a single meaningful slot: the DataSet at
    ''' index 0, with no message alongside it.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            ' Result reads slot 0 here, not slot 1, because there is no lower slot for a message.
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Zaduge_SnimiCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds a message in slot 0 and an integer in slot 1. For example, {"OK", 42} gives sMessage
    ''' "OK" and Result 42.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary()
            ' Converting Nothing to Integer yields 0, so an empty slot 1 reads as Result 0 rather
            ' than throwing. A value that cannot convert to Integer, such as a non-numeric string,
            ' throws InvalidCastException.
            Return CType(Me.results(1), Integer)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Zaduge_SpojiDokumenteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only slot 0 is used, so Result alone reports the string outcome of this call.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' CType converts a non-string in slot 0 rather than rejecting it. For example, an
            ' Integer 7 reads as "7", while Nothing stays Nothing.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Fakture_PrometPoNacinuPlacanjaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A single slot holding the DataSet, read at index 0 by Result.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class PopulateGridRNServisiZagCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 is the response text exposed as sOdgovor and slot 1 a DataTable, not the DataSet used
    ''' by most classes in this file.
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
            ' Casting to DataTable means a DataSet stored in slot 1 throws InvalidCastException
            ' rather than yielding one of its tables.
            Return CType(Me.results(1), System.Data.DataTable)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class PopulateGridRNServisiStaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same layout as PopulateGridRNServisiZagCompletedEventArgs: response text at 0, DataTable at
    ''' 1.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sOdgovor() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' Each property repeats the error check, so the order in which sOdgovor and Result are
            ' read does not matter; after a failure both throw alike.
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
Partial Public Class PrintLabeleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Message at slot 0 and DataSet at slot 1, the same shape used by
    ''' PrintLabele_CjenovnikCompletedEventArgs further down.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class UprosjecenjeNC_PopulateNaloziCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Message at slot 0, DataSet at slot 1. The _Top variant below uses the identical layout, so
    ''' code reading one can mirror the other index for index.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class UprosjecenjeNC_PopulateNalozi_TopCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same two-slot layout as UprosjecenjeNC_PopulateNaloziCompletedEventArgs.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class UprosjecenjeNC_PopulateGridCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' sMessage at 0 and the DataSet Result at 1.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class UprosjecenjeNC_UprosjeciCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Both slots hold strings, so reading the wrong property gives no cast error, only the other
    ''' value. Slot 0 is sMessage and slot 1 is Result.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), String)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class FaktureNP_PopulateNaloziCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Message at 0 and DataSet at 1, the same shape as the FaktureNP grid and payment classes that
    ''' follow.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class FaktureNP_PopulateGridCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' No value is cached: every access re-runs the error check and the cast on the stored array.
    ''' </summary>
    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class FaktureNP_KnjiziCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Two string slots, message first and Result second, like
    ''' UprosjecenjeNC_UprosjeciCompletedEventArgs.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), String)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class FaktureNP_PopulateUplateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Message at 0 and DataSet at 1.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class FaktureNP_SnimiNPCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' sMessage at 0 and a string Result at 1, the same shape as
    ''' FaktureNP_KnjiziCompletedEventArgs.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), String)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class PrintLabele_CjenovnikCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Message at 0 and DataSet at 1, matching PrintLabeleCompletedEventArgs.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class PovratNaloga_SamoRMCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A single string slot; no separate message property exists for this operation.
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
Partial Public Class RM_Detalji_KnjizenjaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Message at 0 and DataSet at 1.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property sMessage() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Faktura_iz_KalkulacijeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Here slot 0 holds an Integer exposed as odgovor and slot 1 a string Result, so the text
    ''' value comes last instead of first.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property odgovor() As Integer
        Get
            Me.RaiseExceptionIfNecessary()
            ' An empty slot 0 reads as 0 because Nothing converts to the Integer default. For
            ' example, {Nothing, "x"} gives odgovor 0 and Result "x".
            Return CType(Me.results(0), Integer)
        End Get
    End Property

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), String)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class Zaduge_SpajanjeDvijeKalkulacijeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A single string slot, read by Result.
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
Partial Public Class RN_OdStavkiPrijenosnice_PopulateDGCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A DataSet alone at slot 0.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Data.DataSet
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Data.DataSet)
        End Get
    End Property
End Class

<Global.System.Diagnostics.DebuggerStepThroughAttribute(), _
Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Partial Public Class RN_OdStavkiPrijenosnice_KreirajCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' A single string slot at index 0.
    ''' </summary>
    Private results() As Object

    Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' As with every property here, this throws before indexing when the call failed, so a
            ' Nothing array causes no NullReferenceException in that case.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

End Namespace
