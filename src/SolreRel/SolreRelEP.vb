' Delivers the outputs of asynchronous service operations to their Completed handlers, with one
' event-args class per operation. Each constructor passes the error, the cancellation flag and the
' caller state to AsyncCompletedEventArgs and keeps the operation's outputs in an object array.
' Each property first lets the base class raise any stored failure, then casts one fixed slot of
' that array to the operation's declared type. Two slot layouts occur: a text message followed by
' the return value, or the return value alone at index 0. Handlers must check Error and Cancelled
' before reading properties. After that, properties can be read in any order and any number of
' times, because reading changes nothing.
Imports System.ServiceModel

Namespace SolreRel

    ''' <summary>
    ''' Result of an asynchronous call. The results array holds the operation's outputs by position:
    ''' index 0 is the sMessage out value and index 1 is the return value. Every args class in this
    ''' file that exposes sMessage uses this layout, so adding or removing an out parameter on the
    ''' service shifts the indexes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Elektronski_EPP_XML_ObrJedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array is kept by reference and never copied. Changing the array passed to the
        ''' constructor afterwards changes what the properties return.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Passing Nothing for results is accepted here. A property then fails with
        ''' NullReferenceException only if Error and Cancelled are both clear, because the raise
        ''' step runs before any indexing. userState comes back as UserState, which lets a handler
        ''' tell overlapping calls to the same operation apart.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this call as the first statement. It stores the three values
            ' that RaiseExceptionIfNecessary later checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                ' Instead of returning a value, this throws TargetInvocationException wrapping
                ' Error when the call failed, or InvalidOperationException when it was cancelled.
                ' A Completed handler should check Error and Cancelled before reading any
                ' property.
                Me.RaiseExceptionIfNecessary
                ' CType to String uses the Visual Basic runtime conversion. A Nothing slot
                ' therefore returns Nothing, and a numeric slot would be turned into its text
                ' instead of being rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property

        ''' <summary>
        ''' Worked example: for results = {msg, bytes}, sMessage returns msg and Result returns
        ''' bytes. A Nothing slot also comes back as Nothing, so check for it before reading Length.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Each read returns the same array instance, so a change made by one handler is
                ' seen by every later reader of these args.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Uses the message-then-return layout: text at index 0 and a DataSet at index 1.
    ''' DebuggerStepThroughAttribute makes the debugger step over these members, so stepping into a
    ''' property goes straight past it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsnoviceSifrarnik_PopulateGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Both properties read this array, each from its own slot, and neither one writes to it.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                ' When Error is set, this throws before results is touched, so a short or missing
                ' array from a failed call is never indexed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to DataSet is a reference conversion. Nothing passes through as Nothing,
                ' and an object of another class throws InvalidCastException, so test for Nothing
                ' before reading Tables.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' This operation has no out parameter, so its DataSet return value is at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsnoviceDodaciSifrarnik_PopulateLookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds a single output, the DataSet return value at index 0.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 0 here is the return value, not a message. Reading results(1) from a
                ' one-element array would throw IndexOutOfRangeException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Message-then-return layout, with an Integer return value at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsnoviceSifrarnik_SnimiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the array by reference, like the other constructors, so the two properties read
        ''' whatever the array holds at the moment they are read.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                ' Raises the stored failure first, so a failed save never yields a message from a
                ' stale or missing slot.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' This is an unboxing conversion. A Nothing slot reads as 0, which looks the same
                ' as a real zero key, and a slot holding another type throws InvalidCastException.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Only a String return value, at index 0, with no sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsnoviceSifrarnik_BrisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' A one-slot layout: there is no message, and the String return value is at index 0.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot returns Nothing, so check for Nothing before calling String
                ' members on the result.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same two-slot layout as OsnoviceSifrarnik_PopulateGridCompletedEventArgs: text at 0, DataSet
    ''' at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DodaciSifrarnik_PopulateGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                ' Reads slot 0 only after the base class has confirmed the call neither failed nor
                ' was cancelled.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The DataSet is returned as stored, so every handler reading these args shares
                ' one instance and sees the others' changes to its tables.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Two slots: sMessage at index 0 and an Integer return value at index 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DodaciSifrarnik_SnimiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                ' Throws rather than returning Nothing on failure, so code that reads this
                ' property to show the message must run inside the Error check.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Same rule as the other Integer results: a Nothing slot reads as 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Single-output layout: only the String return value, at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DodaciSifrarnik_BrisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Any exception stored in Error is raised here, wrapped in
                ' TargetInvocationException, not thrown directly.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Message-then-DataSet layout, matching the other grid-loading args in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KreditiSIfrarnik_PopulateGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked example: for results = {"text", ds}, this returns "text" and Result
                ' returns ds. With Cancelled True, both properties throw InvalidOperationException
                ' instead.
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 depends on the message staying at index 0. If the operation gains or
                ' loses an out value, this index moves.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Only one output, the String return value at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KreditiSifrarnik_ImportExcel_NoviCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Read only at index 0, so an array with extra elements still works here.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The text is returned unchanged. Any meaning it carries about the import outcome
                ' is left to the handler.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Message-then-Integer layout: sMessage at 0, return value at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KreditiSifrarnik_SnimiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading sMessage does not affect Result, and either can be read first.
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The Integer return value is at index 1, after sMessage, and is converted the
                ' same way as the other Integer results.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Single String output at index 0, with no sMessage property.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KreditiSifrarnik_BrisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' On cancellation this throws InvalidOperationException before the array is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Message-then-DataSet layout: text at 0, DataSet at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot comes back as Nothing, not as an exception, so an absent message
                ' is not treated as an error.
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts slot 1. A slot holding anything other than a DataSet or Nothing throws
                ' InvalidCastException here, after the Error check has passed.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same message-then-DataSet layout as PopulateGridZagCompletedEventArgs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridStaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Like the other sMessage getters, reads slot 0 only once no failure or
                ' cancellation is recorded.
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet instance itself, so changes made by one handler are
                ' visible to later readers.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' No out parameter, so the DataSet return value is at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridRadnikaZaVracanjeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only the DataSet return value is stored, at index 0.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked example: for results = {ds}, this returns ds. For results = {Nothing}, it
                ' returns Nothing, so check for Nothing before binding the result to a grid.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

End Namespace
