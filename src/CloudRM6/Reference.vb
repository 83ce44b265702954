' Defines the WCF message contracts and async completion arguments that a client proxy for a
' remote service works with. Each request or response class carries one string in the SOAP header
' and its remaining fields as ordered body elements inside a named wrapper element in the
' tempuri.org namespace. Each Completed event-args class holds the raw Object array handed to its
' constructor. Each property first rethrows any recorded error or cancellation, then casts one
' fixed array slot. The slot indices and the Order values must stay in step with the service's
' operations, or values land in the wrong fields.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel

Namespace CloudRM6
    
    ''' <summary>
    ''' Wraps its body in a RequestVN element. FirmaID goes into the message header, and SkladID, VD
    ''' and Godina go into the body in the sequence their Order values give.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RequestVN", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RequestVN
        
        ''' <summary>
        ''' This field is written to the SOAP header, not inside the wrapper element, so the service
        ''' must read it from the headers. Moving it to a body member changes the wire shape.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The Order values fix where each element appears inside the wrapper. Renumbering them
        ''' reorders the XML even when the field declarations stay where they are.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public SkladID As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public VD As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Godina As Short
        
        ''' <summary>
        ''' Leaves every field at its default: FirmaID is Nothing and SkladID, VD and Godina are 0,
        ''' so a request sent without setting them carries zeros.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter shadows the field of the same name, so Me. is what makes the assignment
        ''' reach the field rather than the argument.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal SkladID As Short, ByVal VD As Short, ByVal Godina As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.SkladID = SkladID
            Me.VD = VD
            Me.Godina = Godina
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the Knjizenje operation: FirmaID in the header and thirteen body members
    ''' numbered 0 through 12. Adding a member means picking an Order value that does not collide
    ''' with an existing one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="KnjizenjeRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class KnjizenjeRequest
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Only the reference is stored, so rows the caller adds to or changes in this table before
        ''' the message is sent still appear in what is serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public DTKnjizi As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public VD As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public VN As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public Nalog As String
        
        ''' <summary>
        ''' Date is a value type, so after the parameterless constructor this field holds
        ''' Date.MinValue rather than Nothing and is always sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public DatumNaloga As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public Opis As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=6)>  _
        Public myGZ As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=7)>  _
        Public myGNC As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=8)>  _
        Public knjiziGK As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=9)>  _
        Public MPKupac As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=10)>  _
        Public AzurirajVPCMPC As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=11)>  _
        Public ZbirnoKnjizenje As Boolean
        
        ''' <summary>
        ''' Declared as Short despite the flag-like name, so any 16-bit value travels, not just 0
        ''' and 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=12)>  _
        Public IsHotel As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameters follow the header first and then the body Order sequence. Callers that pass
        ''' positional arguments rely on this order, so reordering parameters silently swaps
        ''' same-typed values such as VD, myGZ, myGNC and IsHotel.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal DTKnjizi As System.Data.DataTable, ByVal VD As Short, ByVal VN As String, ByVal Nalog As String, ByVal DatumNaloga As Date, ByVal Opis As String, ByVal myGZ As Short, ByVal myGNC As Short, ByVal knjiziGK As Boolean, ByVal MPKupac As String, ByVal AzurirajVPCMPC As Boolean, ByVal ZbirnoKnjizenje As Boolean, ByVal IsHotel As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.DTKnjizi = DTKnjizi
            Me.VD = VD
            Me.VN = VN
            Me.Nalog = Nalog
            Me.DatumNaloga = DatumNaloga
            Me.Opis = Opis
            Me.myGZ = myGZ
            Me.myGNC = myGNC
            Me.knjiziGK = knjiziGK
            Me.MPKupac = MPKupac
            Me.AzurirajVPCMPC = AzurirajVPCMPC
            Me.ZbirnoKnjizenje = ZbirnoKnjizenje
            Me.IsHotel = IsHotel
        End Sub
    End Class
    
    ''' <summary>
    ''' The wire names come from WrapperName, not from the class name. Renaming the class alone
    ''' leaves the XML unchanged, but any edit to WrapperName must match the name the service
    ''' expects character for character.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PopulateZagRequeestKratki", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PopulateZagRequeestKratki
        
        ''' <summary>
        ''' Header value like the other requests, sent outside the wrapped body.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Godina As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Skladiste As Short
        
        ''' <summary>
        ''' Godina and Skladiste start at 0 until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Godina As Short, ByVal Skladiste As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Godina = Godina
            Me.Skladiste = Skladiste
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a file name in the header instead of a firm identifier, and in the body a byte
    ''' payload plus a flag sent alongside it. The receiver can use the flag to decide how to treat
    ''' the bytes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoResponseByte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoResponseByte
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public ImeFajla As String
        
        ''' <summary>
        ''' The array is held by reference, so the bytes are not duplicated when they are assigned
        ''' here. Changes to the caller's array before sending show up in the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Bajtovi() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public IsZip As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the same array instance that was passed in.
        ''' </summary>
        Public Sub New(ByVal ImeFajla As String, ByVal Bajtovi() As Byte, ByVal IsZip As Boolean)
            MyBase.New
            Me.ImeFajla = ImeFajla
            Me.Bajtovi = Bajtovi
            Me.IsZip = IsZip
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with FirmaID in the header and a document string, its date and a warehouse number in
    ''' the body at Orders 0 to 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PopulateInvPeriodicneReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class PopulateInvPeriodicneReq
        
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Dok As String
        
        ''' <summary>
        ''' With the parameterless constructor this stays Date.MinValue until set.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DatDok As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Skladiste As Short
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Dok = Dok
            Me.DatDok = DatDok
            Me.Skladiste = Skladiste
        End Sub
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous PrijedlogVN call. Slot 0 of the results array is
    ''' NoviBroj and slot 1 is Result, so the array must be built in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PrijedlogVNCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept exactly as received and read by index. Nothing here checks its length, so a shorter
        ''' array makes a property throw IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Handing the error, cancellation flag and user state to the base class is what lets
        ''' RaiseExceptionIfNecessary fail later for calls that did not succeed.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property NoviBroj() As String
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, or
                ' InvalidOperationException when it was cancelled. A failed call therefore cannot
                ' be mistaken for an empty result.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict on, the cast is explicit. A slot holding Nothing yields
                ' Nothing, and a slot holding a non-string raises InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1, so the result sits after the NoviBroj value in the array.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Knjizenje_Robno. Slot 0 holds a message string and slot 1 holds a
    ''' DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Knjizenje_RobnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sMessage() As String
            Get
                ' Same guard as every property here: error or cancellation is rethrown before the
                ' array is touched.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast returns the same DataTable instance stored in the array, not a copy, so
                ' changes made by one handler are seen by any other reader.
                Return CType(Me.results(1),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data with a single slot: a DataSet at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_Knjizi_PopulateGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Rethrows a failed or cancelled call's state before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Three-slot completion data: bytes at 0, the flag at 1 and a string at 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridInvPeriodicneZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Bajtovi() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the array instance from slot 0 itself, so changes to it alter what later
                ' readers see.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Public ReadOnly Property IsZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting Object to Boolean treats a slot holding Nothing as False. For
                ' example, a results array of {bytes, Nothing, "x"} reports IsZip as False instead
                ' of throwing.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 is the last entry, so the array needs at least three elements for this
                ' property to work.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same three-slot layout as the Zag variant: bytes, flag, then string.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridInvPeriodicneStaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Bajtovi() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Byte())
            End Get
        End Property
        
        Public ReadOnly Property IsZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 1 reads as False, as in the Zag variant.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Requires a results array of length three or more.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data holding one string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ProvjeraCrvenoVanjskaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A non-string in slot 0 raises InvalidCastException rather than being converted.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Vitrine_PopulateGrid: a message string at 0 and a DataSet at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Vitrine_PopulateGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Casts slot 1 to DataSet, and a Nothing slot yields Nothing.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Vitrine_Snimi: a message string at 0 and an Integer at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Vitrine_SnimiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting Object to Integer turns a Nothing slot into 0, and a boxed numeric of
                ' another type is converted when it fits. A value outside the Integer range raises
                ' OverflowException.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data holding one string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Vitrine_BrisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Rethrows a failed or cancelled call's state first, then reads the single string
                ' slot.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data holding one string at index 0, with the same rethrow-then-cast pattern as
    ''' the other single-result classes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class NarudzbeDob_RadniNalogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A results array of length zero makes this read throw IndexOutOfRangeException
                ' once the error and cancellation checks have passed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
