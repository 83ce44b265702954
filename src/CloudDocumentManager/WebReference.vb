' Each class wraps the outcome of one asynchronous service call as an AsyncCompletedEventArgs. Its
' constructor takes a positional results array plus the error, cancellation flag and caller state,
' and passes the last three to the base class. Each property first checks that the call neither
' failed nor was cancelled, then casts one fixed slot of the array to its type. Whoever builds
' these objects must put the values in exactly the slot order each class reads. When there are two
' slots, the message string is always slot 0 and the payload is slot 1.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CloudDocumentManager

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members instead of into them, so a
    ''' break inside a property getter is skipped while stepping.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DeleteDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The array is kept exactly as passed, not copied. Later changes to it by whoever built it
        ''' show up in what the properties return.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Error, cancellation and user state go to the base class, which exposes them as Error,
        ''' Cancelled and UserState. Only the results array stays here.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' If the constructor got a non-null exception, this throws a
                ' TargetInvocationException wrapping it. If cancelled was True, it throws
                ' InvalidOperationException. Either way no slot is read, so a failed call cannot
                ' return stale or missing data.
                Me.RaiseExceptionIfNecessary
                ' A null array throws NullReferenceException and an empty one throws
                ' IndexOutOfRangeException. A Nothing slot comes back as Nothing, with no error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DownloadDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Layout is slot 0 for the message text and slot 1 for the document bytes, so the array
        ''' needs at least two elements.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                ' The message can be read on its own. The Result getter never touches slot 0.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The stored byte array itself is returned. Callers that modify it change what
                ' every later read of Result sees.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class MoveDocumentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same two-slot layout as the download class, but slot 1 holds a Boolean outcome rather
        ''' than bytes.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting Nothing to Boolean in VB gives False, so an empty slot 1 reads as
                ' False instead of throwing.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SyncDocumentsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A one-slot class. Any elements past index 0 are accepted but never read.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class UpdateOpisCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Only slot 0 is read, so an array of one string is enough.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ListByIndexTableByFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        ''' <summary>
        ''' Slot 1 must hold a DataSet or Nothing. Any other type throws InvalidCastException here,
        ''' after the error check has passed.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The stored DataSet is returned by reference, so tables a caller edits stay
                ' edited for later reads.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ListByFileSystemByFolderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        ''' <summary>
        ''' Same slot layout and types as the previous class, so code reading one can read the other
        ''' the same way.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_DownLoadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Unlike the _Light variant below, this one exposes a single string in slot 0 and
                ' no byte payload.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_DownLoad_LightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Bytes sit in slot 1 behind the slot-0 message, the same as the other
                ' byte-returning classes here.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_UploadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Single string result in slot 0. The error and cancel guard above applies before
                ' it is read.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class KvotaHDDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' This class has three slots, read in order. For example, results {5.5D, 10D, True} give
        ''' Iskoristeno = 5.5, Kvota = 10 and Result = True.
        ''' </summary>
        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Iskoristeno() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to 0 rather than throwing. A boxed numeric of another
                ' type is converted to Decimal, not rejected.
                Return CType(Me.results(0),Decimal)
            End Get
        End Property

        Public ReadOnly Property Kvota() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is read independently of slot 0, so the two Decimals can be read in
                ' either order.
                Return CType(Me.results(1),Decimal)
            End Get
        End Property

        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The Boolean is the last of the three slots, so the array must have at least
                ' three elements or this throws IndexOutOfRangeException.
                Return CType(Me.results(2),Boolean)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Import_SifrarnikCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns whatever string the operation put in slot 0, or Nothing if the slot is
                ' empty.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Import_SifrarnikByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Despite the Byte in its name, this class exposes only a String from slot 0. Any
                ' byte data is not surfaced here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PraznjenjeUserDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Same single-string shape as the other one-slot classes. The guard runs first.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_DownLoad_ObrazacCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Message first, file bytes second, matching the other download-style classes.
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast accepts Nothing, so an empty payload reaches the caller as Nothing
                ' rather than an exception.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DownloadDocThumbNailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the image bytes. Check for Nothing before use, because the cast
                ' does not reject it.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Selmerex_ExportExcelJalvaroCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is the message string, and slot 1 below is the exported file as bytes.
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class GO_DownLoad_PrazanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property

        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same two-slot message-then-bytes layout. An array with only slot 0 filled throws
                ' here but not in sMessage.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Import_Sifrarnik_AppendCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Single string in slot 0. Elements past index 0 are ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
