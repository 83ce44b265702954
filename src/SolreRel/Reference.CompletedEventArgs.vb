' Wraps the values that come back when an asynchronous service call finishes. Each class passes
' the error, the cancelled flag and the caller's state token to the AsyncCompletedEventArgs base,
' and keeps the returned values in an object array. Its read-only properties read fixed positions
' of that array and convert them with CType. Every getter first calls RaiseExceptionIfNecessary,
' so a failed or cancelled call throws instead of exposing half-filled values. Most classes read a
' String from slot 0 and a typed result from slot 1, two read only slot 0, and one reads four
' slots, so whoever builds the array must fill it in that order.
Option Strict Off
Option Explicit On

Imports LineWin
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SolreRel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the returned values by position: slot 0 for sMessage and slot 1 for Result. The
        ''' getters index it directly, so an array with fewer than two elements makes the matching
        ''' getter throw IndexOutOfRangeException after a successful call.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Captures how one asynchronous call ended. exception and cancelled describe a failure or
        ''' cancellation, userState is the token the caller supplied when it started the call, and
        ''' results carries the returned values in positional order.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores Error, Cancelled and UserState, and RaiseExceptionIfNecessary
            ' checks these before any property below touches the array.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is kept, not a copy, so later writes to the same array by
            ' its owner show through these properties.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' If Error is set, this throws a TargetInvocationException that wraps it; if
                ' Cancelled is True, it throws InvalidOperationException. Either way slot 0 is
                ' never read for an unsuccessful call, even when results is Nothing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing. A non-string value is converted by
                ' Visual Basic rules, so an Integer 7 would read as "7".
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The same guard as in sMessage runs again, because each property can be read on
                ' its own and in any order.
                Me.RaiseExceptionIfNecessary
                ' The CType here is a reference conversion, so slot 1 must hold a DataSet or
                ' Nothing; any other object type throws InvalidCastException.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoadStaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same two-slot layout as LoadZagCompletedEventArgs: message text at index 0,
        ''' DataSet at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The parameters mirror the base constructor plus the results array; nothing is validated
        ''' here, so a short or Nothing array only fails later when a getter reads it after a
        ''' successful call.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is shared by reference with whoever built it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws for an error or a cancellation before the array is indexed.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as text; Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded like sMessage, so a failed call surfaces its exception here as well.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 must hold a DataSet or Nothing, or this throws InvalidCastException.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SnimiObracunCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the message and slot 1 an Integer result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outcome without inspecting it; all checks are postponed to the property
        ''' getters.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Ensures a failed or cancelled call throws before the message slot is read.
                Me.RaiseExceptionIfNecessary
                ' The message comes from index 0, as in the other two-slot classes.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' The guard runs first, so Error and Cancelled take priority over whatever slot 1
                ' contains.
                Me.RaiseExceptionIfNecessary
                ' The value goes through Visual Basic numeric conversion, not a plain cast.
                ' Nothing becomes 0, which cannot be told apart from a real zero. A Long 5 becomes
                ' 5, a Double 2.5 rounds to even and becomes 2, and a Long above 2147483647 throws
                ' OverflowException.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class TekstilniPreracunCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only one returned value is read, so a one-element array is enough.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract as the other classes; results(0) is the only slot any getter
        ''' reads.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference; only index 0 is ever used.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws the wrapped error or an InvalidOperationException for cancellation before
                ' slot 0 is touched.
                Me.RaiseExceptionIfNecessary
                ' Result is read from index 0 here, not index 1, because this class has no
                ' separate message slot.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BrisiObracunCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: message text at 0 and a Boolean outcome at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards the completion status to the base class and keeps the values for the getters.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Both getters repeat this check, so neither depends on the other being read
                ' first.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String; Nothing yields Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A cancelled call throws InvalidOperationException here instead of returning
                ' False.
                Me.RaiseExceptionIfNecessary
                ' Converted with Visual Basic Boolean rules: Nothing gives False, numeric 0 gives
                ' False, any other number such as -1 or 1 gives True, and the string "True" parses
                ' to True.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DaLiPostojiObracunCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single slot holding the Boolean answer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array only needs one element for Result to succeed.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Prevents a failed call from being read as a False answer.
                Me.RaiseExceptionIfNecessary
                ' Slot 0, not 1, carries the Boolean here. Nothing converts to False, so a missing
                ' value reads the same as an explicit False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SnimiStavkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at index 0 and Boolean at index 1, matching the other save and delete results.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores status and values unchanged for later reads.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws before any read when the call did not complete successfully.
                Me.RaiseExceptionIfNecessary
                ' Text from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The same completion check as sMessage.
                Me.RaiseExceptionIfNecessary
                ' Boolean conversion of slot 1: Nothing reads as False, and a nonzero number reads
                ' as True.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BrisiStavkuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: message, then Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class receives the error, cancelled flag and state token; this class keeps only
        ''' the values.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Guard first, so the cast below never runs for a failed call.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 through Boolean conversion; a string "False" reads as False and an
                ' Integer 0 also reads as False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DodajRadnikeObracunuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slots: 0 is the message, 1 is the Boolean outcome.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Holds the completion data for a handler to read after the call ends.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Same exception rule as every getter in this file.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Failure or cancellation throws here rather than producing a default False.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 converted to Boolean; Nothing gives False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DodajNaknaduSvimRadnicimaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0 and Boolean at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No checks run at construction; the getters do them.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws before reading when Error or Cancelled is set.
                Me.RaiseExceptionIfNecessary
                ' Text of slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Boolean conversion of slot 1; a Double 0.0 gives False and 0.5 gives True.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KnjiziPlatuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same message-then-Boolean layout as the other posting results below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the values array alongside the base completion data.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws for an error or a cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The guard keeps an unsuccessful call from reading as an ordinary False.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as Boolean; Nothing becomes False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KnjiziPlatu_Sa_RasporedomCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: message, then Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference for the getters.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Checked on every read.
                Me.RaiseExceptionIfNecessary
                ' Reads index 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Same guard as sMessage.
                Me.RaiseExceptionIfNecessary
                ' Index 1 through Boolean conversion.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: message at 0, Boolean at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Completion data goes to the base class, and values are kept here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws before the array is touched when the call did not succeed.
                Me.RaiseExceptionIfNecessary
                ' Text from slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Guarded like every getter here.
                Me.RaiseExceptionIfNecessary
                ' Boolean from slot 1; a missing value reads as False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at index 0, Boolean at index 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array as given.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Error and cancellation checks run first.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 converted to Boolean.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class AzurirajDatumIsplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message, then Boolean.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the outcome for the completion handler.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The same guard as sMessage.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as Boolean; Nothing yields False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SpecifikacijaFBiH_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0 and DataSet at 1, the layout shared by the report results that follow.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores completion status and values.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before the cast.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 must be a DataSet or Nothing; Nothing is returned unchanged, so callers
                ' should expect it.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class MIP1023_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message, then DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array reference is kept unchanged.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws for an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Index 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Reference cast of slot 1; a wrong type throws InvalidCastException.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PojedinacnaKesa_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: message and DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No validation happens at construction.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PojedinacnaKesaRadnik_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0, DataSet at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps status in the base class and values here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Checked on each read.
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DataSet; the returned object is shared, not copied.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SpecifikacijaVlasnik_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message, then DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array by reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws when Error or Cancelled is set.
                Me.RaiseExceptionIfNecessary
                ' Text of slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before reading.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ZbirnaKesa_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: message and DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Outcome holder with no checks of its own.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DataSet; any other type throws InvalidCastException.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DoprinosiNalozi_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0, DataSet at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the values for the getters.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Error and cancellation checks.
                Me.RaiseExceptionIfNecessary
                ' Reads index 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class MjestoIsplate_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message, then DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws for an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Obustave_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: message and DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Completion data goes to the base class.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as DataSet; Nothing passes through unchanged.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Dodaci_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0, DataSet at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores values without checks.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws before reading if the call did not succeed.
                Me.RaiseExceptionIfNecessary
                ' Index 0 as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Statistika_KadrovskaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0 and a byte array at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array for the getters.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' The guard runs before the byte array is handed out.
                Me.RaiseExceptionIfNecessary
                ' Returns the same Byte() object that sits in slot 1, not a copy, so changing its
                ' bytes changes what later reads return. Nothing passes through, and any other
                ' type throws InvalidCastException.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SYNOLIA1022_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message, then DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores status and values.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OLP1021_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0, DataSet at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Error and cancellation checks.
                Me.RaiseExceptionIfNecessary
                ' Reads index 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GodisnjiRekapitulacija_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots in this order: Decimal BrRad_Sati at 0, Decimal BrRad_God at 1, message at 2
        ''' and DataSet at 3. The array must have at least four elements for Result to read without
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor contract, but the getters below index up to slot 3.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property BrRad_Sati() As Decimal
            Get
                ' Each of the four getters runs this check on its own.
                Me.RaiseExceptionIfNecessary
                ' Converted with Visual Basic Decimal rules: Nothing gives 0D, a Double 37.5 gives
                ' 37.5D, and an Integer 160 gives 160D.
                Return CType(Me.results(0),Decimal)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property BrRad_God() As Decimal
            Get
                ' Guarded like BrRad_Sati.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 converted to Decimal; a missing value reads as 0.
                Return CType(Me.results(1),Decimal)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws before reading when the call did not succeed.
                Me.RaiseExceptionIfNecessary
                ' The message sits at index 2 here, not 0, because the two Decimal values come
                ' first.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard before the last slot is read.
                Me.RaiseExceptionIfNecessary
                ' Slot 3 must hold a DataSet or Nothing.
                Return CType(Me.results(3),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PMIP1024_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message, then DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the outcome unchanged.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SpecifikacijaRS_IzvjestajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0, DataSet at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps values for later reads.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws for an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Index 0 text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as DataSet.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Elektronski_MIP1023CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0 and a byte array at 1, the layout shared by the electronic results below.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array reference.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' The Byte() in slot 1 is returned as the same object, so the caller shares it
                ' with this instance.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Elektronski_SYNOLIA1022CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message, then byte array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No checks at construction.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Error and cancellation checks.
                Me.RaiseExceptionIfNecessary
                ' Reads index 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Guard first.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 cast to Byte(); a non-array value throws InvalidCastException.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Elektronski_EPPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: message and bytes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Keeps status in the base class and values here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws for an unsuccessful call.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Guarded read.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as Byte(); Nothing is returned unchanged.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Elektronski_EPP2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message at 0, byte array at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array as given.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as String.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Guard before returning the bytes.
                Me.RaiseExceptionIfNecessary
                ' Returns the Byte() from slot 1 without copying it.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
End Namespace
