' Carries the outcome of asynchronous service operations to their completion handlers. Each class
' takes the raw results array together with the error, the cancel flag and the caller's user
' state. It passes the last three to AsyncCompletedEventArgs and keeps the array for its read-only
' properties. Every property first calls RaiseExceptionIfNecessary and only then reads one fixed
' slot of the array, so a failed or cancelled call shows up as an exception on access rather than
' as a value. Most classes expose one DataSet in slot 0; the rest expose a String, or two or three
' values whose slot order the code that fills the array must match.
Option Strict On
Option Explicit On


Namespace CloudRMServisi4
    
    ''' <summary>
    ''' Holds the results of the New operation: slot 0 is read as the sMessage string and slot 1 as
    ''' the DataTable, so the array must have at least two elements before either property is read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Inventure_SpajanjeSifriAzuriranjeStanjaNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps a reference to the caller's array, not a copy, so anything that later writes into
        ''' that same array changes what the properties return.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception, cancelled and userState go to the base class, which exposes them as Error,
        ''' Cancelled and UserState; those two flags decide whether the getters below throw or
        ''' return.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the call to MyBase.New to be the first statement of a
            ' constructor, so the base state is set before the array is stored.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sMessage() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException with Error as its
                ' InnerException when the operation failed, or an InvalidOperationException when
                ' it was cancelled; the slot is read only when neither applies.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String turns a Nothing slot into Nothing and converts a
                ' non-string value by Visual Basic rules, so this getter does not reject a slot of
                ' another simple type.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                ' The check runs on every read, not once, so reading sMessage and then Result on a
                ' failed call throws twice, once per property.
                Me.RaiseExceptionIfNecessary
                ' CType to DataTable is a reference conversion: a DataTable comes back as the same
                ' object, Nothing stays Nothing, and any other type throws InvalidCastException.
                Return CType(Me.results(1),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the results of the Save operation: slot 0 is read as sOdgovor and slot 1 as an
    ''' Integer, the same two-slot order as the New class above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Inventure_SpajanjeSifriAzuriranjeStanjaSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 must hold a String and slot 1 something convertible to Integer, matching the two
        ''' getters below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated here; a Nothing array or one with fewer than two elements fails
        ''' later, with NullReferenceException or IndexOutOfRangeException, when a property is read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is stored, so building this object costs no work proportional to
            ' the size of the results.
            Me.results = results
        End Sub
        
        Public ReadOnly Property sOdgovor() As String
            Get
                ' Even when slot 0 already holds a text, reading sOdgovor after a cancelled or
                ' failed call throws instead of returning it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' The integer lives in slot 1, after the string, so code that fills the array must keep
        ''' that order or the casts below fail.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType converts a boxed Integer back to its value and turns a Nothing slot into
                ' 0, so results = {"x", Nothing} gives Result = 0, the same as a real zero.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Exposes one String result from slot 0 and no extra outputs; any elements after slot 0 are
    ''' never read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Kalkulacije_KreiranjePoCarinskimTarifamaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only slot 0 of this array is used by the class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is handed back unchanged through the inherited UserState property, which lets
        ''' a handler match this completion to the call that started it.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result is the point where a stored failure turns into a thrown
                ' exception; a handler that only inspects Error and Cancelled never triggers it.
                Me.RaiseExceptionIfNecessary
                ' Here Result is at slot 0, unlike the two classes above, where slot 0 holds a
                ' message string and the result sits at slot 1.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the previous class: a single String read from slot 0 after the failure and
    ''' cancellation check.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Kalkulacije_DodajSerBr_kaoUCD_naSveArtikleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the array as given; the class never writes to it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps exception, cancelled and userState; this class adds only the
        ''' results array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' With cancelled = True and results = {"done"}, reading Result throws
                ' InvalidOperationException and "done" is never returned.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing, so callers that need text must check
                ' for it themselves.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace

Namespace CloudRMServisi5
    
    ''' <summary>
    ''' Starts the set of classes in this namespace that each carry one DataSet in slot 0 behind the
    ''' same check and cast.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Skladista_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Filled once by the constructor and only read by Result afterwards; there is no setter,
        ''' so the stored results cannot be replaced through this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assigns nothing beyond the base state and the array reference, so it cannot fail for any
        ''' array value, including Nothing.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checks Error and Cancelled before touching the array, so on a failed call a
                ' Nothing array is never dereferenced.
                Me.RaiseExceptionIfNecessary
                ' CType to DataSet is a reference conversion: a DataSet or a subclass of it comes
                ' back as the same object, Nothing stays Nothing, and any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One DataSet in slot 0, read through the same check and cast as the class above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Kupci_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The stored array is the caller's own instance.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments reach the base in the order exception, cancelled, userState, which is the
        ''' order the AsyncCompletedEventArgs constructor takes them.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet object that sits in the array, so changes a handler
                ' makes to its tables are seen by any other code that reads Result from this
                ' instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class MojaFirma_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array of outcome values; only its first element is read here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception passed in becomes Error on the base class, and any non-Nothing value makes
        ''' every later read of Result throw.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Each read repeats the check, so catching the first exception and reading again
                ' throws again rather than returning data.
                Me.RaiseExceptionIfNecessary
                ' A handler can read Result more than once; every read returns the same object,
                ' because the array slot is not changed by this class.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Users_OJ_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw results for Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A cancelled flag of True makes Result throw even if the array holds a complete DataSet.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Testing e.Error and e.Cancelled first lets a handler avoid the exception this
                ' call would raise on a failed or cancelled operation.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 is returned as Nothing, so a handler should check for it
                ' before using Tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Tarife_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array for this completion.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Does no work besides storing state, so all error reporting is deferred to the property
        ''' read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' For example, with exception = a TimeoutException and results = {ds}, reading
                ' Result throws a TargetInvocationException whose InnerException is that
                ' TimeoutException, and ds is not returned.
                Me.RaiseExceptionIfNecessary
                ' The declared type is plain DataSet, so a caller that needs one table must look
                ' it up in Tables; this class does no table selection.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class NaciniPlacanja_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The getter reads this array; the class never reads it anywhere else.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A Nothing results array is accepted here and only fails with NullReferenceException on a
        ''' successful, uncancelled read of Result.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A stored error takes precedence over the data: a DataSet present in slot 0 stays
                ' hidden whenever Error is set.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict the Object slot cannot be assigned to a DataSet without this
                ' explicit CType.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Artikli_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array, kept by reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The class adds no check that results(0) exists; an empty array passes here and fails
        ''' with IndexOutOfRangeException on read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws InvalidOperationException when the base Cancelled flag is set, before the
                ' slot is read.
                Me.RaiseExceptionIfNecessary
                ' A slot holding a DataTable instead of a DataSet throws InvalidCastException
                ' here, because DataTable does not derive from DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ArtikliGrupe_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array passed from the constructor.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor accepts an array of any length; Result reads only index 0.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Runs before the cast, so an invalid slot value is never reached on a failed or
                ' cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns whatever DataSet is stored, including one with no tables; an empty
                ' DataSet is not treated as an error.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ArtikliBarkodovi_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array used by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is stored by the base class unchanged and never examined here, so any object,
        ''' including Nothing, is accepted.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The guard throws a TargetInvocationException when Error is set; its
                ' InnerException is the exception originally passed to the constructor.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is converted on every read, not cached, so a later change to that array
                ' element changes what the next read returns.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CijeneStanja_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array, unchanged after construction.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must stay the first statement of the constructor; Visual Basic rejects a call to
            ' MyBase.New placed after other statements.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' On a successful, uncancelled call this returns without effect and the slot is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 yields Nothing rather than an empty DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PolitikeKupaca_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private and set only in the constructor, so Result is the sole way to read it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Mirrors the other constructors: the base state first, then the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A handler that first checks Cancelled avoids the InvalidOperationException this
                ' line throws for a cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Any type other than DataSet or one derived from it throws InvalidCastException,
                ' for example a String left in slot 0.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0; the debugger steps over its members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IstorijaProdaje_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array, stored as received.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' cancelled and exception are independent inputs, and the guard checks Error first, so a
        ''' call marked both failed and cancelled throws TargetInvocationException.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reads Error and Cancelled from the base class; nothing in this class can reset
                ' them.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet object itself, so disposing or clearing it in one
                ' handler affects every other reader of this instance.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the previous class: one DataSet read from slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class IstorijaProdaje_UF2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array; index 0 is the only one used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the arguments without inspection.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Exceptions from this guard are thrown to whoever reads Result, usually the
                ' completion handler.
                Me.RaiseExceptionIfNecessary
                ' With results = {ds} and no error or cancellation, Result returns ds itself.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OtvoreneStavke_UFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array, never resized or replaced.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception parameter may be Nothing; only a non-Nothing value marks the call as
        ''' failed.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading Result is only meaningful once Error is Nothing and Cancelled is False;
                ' otherwise it throws.
                Me.RaiseExceptionIfNecessary
                ' An array slot set to DBNull.Value is not a DataSet and throws
                ' InvalidCastException here.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Kupci_UF_SviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' As an AsyncCompletedEventArgs, this object can be passed as the event argument of a
        ''' completion handler.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The guard runs first, so an invalid slot value cannot mask a stored error.
                Me.RaiseExceptionIfNecessary
                ' Conversion happens at read time, not in the constructor, so a wrongly typed slot
                ' goes unnoticed until Result is read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Artikli_UF_SviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the array for Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Holds no lock and copies nothing; it only keeps the four values it is given.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before any array access on failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' The result is the DataSet as stored, with no filtering or copying by this class.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Skladista_UF_SviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor performs no conversion; type mismatches only surface when Result is
        ''' read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Cancellation takes effect here even if the operation filled slot 0.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when slot 0 is Nothing; callers must handle that before touching
                ' its tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Users_OJ_UF_SviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array of results, kept as given.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three base values are fixed for the object's lifetime; the class offers no way to
        ''' change them.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A handler that catches the exception from here can find the original failure
                ' through InnerException.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is the only slot read, so extra elements in the array have no effect.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Tarife_UF_SviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction always succeeds, whatever is passed, because nothing is checked or
        ''' dereferenced.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Raises the stored failure or cancellation before the array is read.
                Me.RaiseExceptionIfNecessary
                ' A typed DataSet subclass stored in slot 0 comes back typed as DataSet and must
                ' be cast again to reach its typed members.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ArtikliGrupe_UF_SviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores references only; no data is copied out of the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Each call to this getter re-checks Error and Cancelled.
                Me.RaiseExceptionIfNecessary
                ' With results = {Nothing} and no error, Result returns Nothing without throwing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Artikli_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Base state first, then the array; neither step validates its input.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on a stored error or on cancellation, in that order of precedence.
                Me.RaiseExceptionIfNecessary
                ' An InvalidCastException here means slot 0 holds something other than a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Barkodovi_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState passes straight through to UserState.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the read below.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored object; a second read yields the same reference.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Grupe_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array may be shared with other code, since only its reference is kept.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Ensures a failed call cannot return partial data from slot 0.
                Me.RaiseExceptionIfNecessary
                ' Nothing in, Nothing out; any other non-DataSet value throws.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Kupci_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No default values are set when arguments are Nothing.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws for failure or cancellation before reading the slot.
                Me.RaiseExceptionIfNecessary
                ' Same reference conversion as the other DataSet getters: no copy and no
                ' conversion of contents.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Primaoci_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the four inputs and does nothing else.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The first read after a failure throws, as does every later read.
                Me.RaiseExceptionIfNecessary
                ' Reads index 0, so a zero-length array throws IndexOutOfRangeException here.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Vozaci_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Any exception type is accepted and later wrapped by the guard.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checks the base flags first.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet or Nothing, or throws InvalidCastException for other types.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CijeneStanja_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same initialization as every other class here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Prevents reading results of a cancelled call.
                Me.RaiseExceptionIfNecessary
                ' The caller receives the stored instance, not a snapshot of it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ObrJed_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the base state and the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the slot is read if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Index 0 must hold a DataSet or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns two values: sMsg from slot 0 and a Boolean Result from slot 1, so the array needs at
    ''' least two elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Faktura_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is a String, slot 1 a Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A one-element array is accepted here; reading sMsg then works, while reading Result
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sMsg() As String
            Get
                ' Both getters in this class repeat the same guard, so neither value can be read
                ' from a failed call.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 gives a Nothing message.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' The Boolean sits after the message, so the two slots must not be swapped when filling
        ''' the array.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before slot 1 is read, so False cannot be mistaken for a result when the
                ' call failed.
                Me.RaiseExceptionIfNecessary
                ' CType turns a Nothing slot into False, so results = {"msg", Nothing} gives
                ' Result = False, while {"msg", True} gives True.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DnevniPromet_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the arguments without inspection.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard against failure and cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the DataSet as stored, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DnevnuUlazi_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor as the other classes.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on Error or Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a DataSet, a subclass of it, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DnevnoFinancijsko_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores state only.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before read.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored reference without copying.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PolitikeKupaca_UF_ElsavanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the base state and the array.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure and cancellation both stop the read.
                Me.RaiseExceptionIfNecessary
                ' An empty array throws IndexOutOfRangeException once the guard passes.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Pauk_ArtikliCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the arguments.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checked on every read.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing; a wrong type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Pauk_Artikli_SifCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same initialization as the others.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before the slot read.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet object.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Pauk_PartneriCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores state only.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws on failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Reads index 0 only.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one DataSet in slot 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Pauk_NormativiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores state only.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before read.
                Me.RaiseExceptionIfNecessary
                ' Same cast rules as the other DataSet getters.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Returns three values from fixed slots: FileName at 0, sMessage at 1 and a byte array at 2,
    ''' so the array needs at least three elements for every property to be readable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Export_Symerex_CustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 and slot 1 hold strings; slot 2 holds a Byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A two-element array passes here; FileName and sMessage then read normally, but Result
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property FileName() As String
            Get
                ' Each of the three getters runs this guard independently.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 yields a Nothing FileName.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' sMessage comes from slot 1, not slot 0 as in the Inventure classes, because
                ' FileName occupies slot 0 here.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' The byte array is the last of the three slots.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Throws before the array is read if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' CType to Byte() is a reference conversion: the same array object is returned,
                ' not a copy, Nothing stays Nothing, and a String in slot 2 throws
                ' InvalidCastException. With results = {"a.csv", "ok", bytes}, FileName is
                ' "a.csv", sMessage is "ok" and Result is bytes itself.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
    
End Namespace
