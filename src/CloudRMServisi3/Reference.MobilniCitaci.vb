' Defines the wire shapes and asynchronous result holders used when a System.ServiceModel client
' calls a remote SOAP service. The Request and Response classes are wrapped message contracts:
' each public field becomes one body element, written inside a single wrapper element in the
' sequence its Order value gives, and byte results travel as base64 text. Each CompletedEventArgs
' class receives a call's outcome as an untyped Object array, together with error, cancellation
' and user-state values. Its typed read-only properties first rethrow any failure and then convert
' one fixed array slot. Nothing is shared between types; each instance holds only what its
' constructor received. Because Option Strict is Off, the CType conversions run through Visual
' Basic runtime conversion rules, so a slot of an unexpected type surfaces only when a property is
' read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CloudRMServisi3
    
    ''' <summary>
    ''' Wrapped contract: the five fields are written as children of one element named by
    ''' WrapperName in the given namespace, so the service sees a single operation element rather
    ''' than loose body parts. Changing WrapperName or WrapperNamespace changes the element the
    ''' service must match. DebuggerStepThrough makes the debugger step over these members, and
    ''' EditorBrowsable Advanced keeps the type out of default IntelliSense listings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Fakture_KreiranjeFaktureZavoduSaFajlom", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Fakture_KreiranjeFaktureZavoduSaFajlomRequest
        
        ''' <summary>
        ''' Order values 0 to 4 fix the element sequence in the body, with FirmaID first. Adding a
        ''' field needs an Order value that keeps the sequence unique and still matches what the
        ''' service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ZagID As Integer
        
        ''' <summary>
        ''' OdDatuma and DoDatuma are value-type Dates and can never be Nothing; when unassigned
        ''' they hold Date's default value. Nothing in this class checks that OdDatuma comes before
        ''' DoDatuma.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public OdDatuma As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public DoDatuma As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public SkladID As Integer
        
        ''' <summary>
        ''' Leaves FirmaID as Nothing and ZagID, SkladID at 0, with both dates at their default; a
        ''' caller using this form must assign every field itself, since nothing here validates
        ''' them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter has the same name as a field, so the Me qualifier below is what selects
        ''' the field. Without it, each line would assign a parameter to itself and leave the field
        ''' at its default.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
            Me.OdDatuma = OdDatuma
            Me.DoDatuma = DoDatuma
            Me.SkladID = SkladID
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped reply with a single body member; its WrapperName ends in Response and must equal the
    ''' element name the service's reply uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Fakture_KreiranjeFaktureZavoduSaFajlomResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Fakture_KreiranjeFaktureZavoduSaFajlomResponse
        
        ''' <summary>
        ''' The XmlElement DataType marks the array as xs:base64Binary text, where each 3 bytes
        ''' become 4 characters; a 10-byte result therefore travels as 16 characters including
        ''' padding.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Fakture_KreiranjeFaktureZavoduSaFajlomResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference it is given, not a copy, so later changes to the caller's
        ''' array show through this field; Nothing is accepted and kept as is.
        ''' </summary>
        Public Sub New(ByVal Fakture_KreiranjeFaktureZavoduSaFajlomResult() As Byte)
            MyBase.New
            Me.Fakture_KreiranjeFaktureZavoduSaFajlomResult = Fakture_KreiranjeFaktureZavoduSaFajlomResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the pivot export. Besides FirmaID and the Procedura string, it carries a whole
    ''' DataSet in DSPars plus isZip and sMessage. isZip and sMessage are also members of the
    ''' matching response, so the pair sends them out and reads them back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SQLExportPivot_Procedura_Byte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SQLExportPivot_Procedura_ByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Procedura As String
        
        ''' <summary>
        ''' DSPars holds a reference, and the DataSet's state at send time is what goes out;
        ''' mutating it after construction but before the call changes what is sent. It may also be
        ''' Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DSPars As System.Data.DataSet
        
        ''' <summary>
        ''' isZip is an ordinary Boolean element; this class neither compresses nor decompresses
        ''' anything, so whatever the flag governs happens outside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public isZip As Boolean
        
        ''' <summary>
        ''' sMessage is sent at Order 4 here but comes back at Order 2 in the response, so its
        ''' position differs between the two directions while its element name stays the same.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in the same sequence as the Order values, FirmaID through sMessage, and
        ''' are stored without checks; strings and the DataSet are kept by reference.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Procedura = Procedura
            Me.DSPars = DSPars
            Me.isZip = isZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the pivot export: the byte result comes first, then isZip and sMessage. These are
    ''' separate fields from the request's fields of the same names and hold whatever the reply
    ''' carried, which need not equal what was sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SQLExportPivot_Procedura_ByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SQLExportPivot_Procedura_ByteResponse
        
        ''' <summary>
        ''' Same base64 encoding as the other byte results; an empty array and Nothing remain
        ''' distinct values for this field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SQLExportPivot_Procedura_ByteResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public isZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches the Order values 0 to 2, so positional callers pass bytes, flag,
        ''' then message.
        ''' </summary>
        Public Sub New(ByVal SQLExportPivot_Procedura_ByteResult() As Byte, ByVal isZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.SQLExportPivot_Procedura_ByteResult = SQLExportPivot_Procedura_ByteResult
            Me.isZip = isZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same five members, names and Order values as the pivot request above. Only WrapperName
    ''' differs, so the two operations are told apart on the wire solely by the element they sit in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SQLExport_Procedura_Byte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SQLExport_Procedura_ByteRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Procedura As String
        
        ''' <summary>
        ''' As with the pivot request, the DataSet reference is stored, and its contents at send
        ''' time are what get serialized.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DSPars As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public isZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Procedura = Procedura
            Me.DSPars = DSPars
            Me.isZip = isZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same three-member shape as the pivot response, under its own wrapper name; isZip and
    ''' sMessage again come back at Orders 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SQLExport_Procedura_ByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SQLExport_Procedura_ByteResponse
        
        ''' <summary>
        ''' Base64 text on the wire; a 3-byte result becomes 4 characters.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0), System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public SQLExport_Procedura_ByteResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public isZip As Boolean
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the byte array by reference along with the flag and message, without validating
        ''' any of them.
        ''' </summary>
        Public Sub New(ByVal SQLExport_Procedura_ByteResult() As Byte, ByVal isZip As Boolean, ByVal sMessage As String)
            MyBase.New
            Me.SQLExport_Procedura_ByteResult = SQLExport_Procedura_ByteResult
            Me.isZip = isZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the outcome of one asynchronous call that returns a single String. The constructor
    ''' hands exception, cancelled and userState to AsyncCompletedEventArgs, which exposes them as
    ''' Error, Cancelled and UserState; Result then reads slot 0 of the stored array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Fakture_RazduziHotelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results as supplied to the constructor. Its length and slot types are not
        ''' checked when stored, so an array that is too short fails only when a property indexes
        ''' past its end, with IndexOutOfRangeException, and a Nothing array fails with
        ''' NullReferenceException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class keeps exception, cancelled and userState; exception may be Nothing for a
        ''' successful call, and that is what lets the result properties return normally.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' Error is set, and an InvalidOperationException when Cancelled is True. Result
                ' therefore never hands back data from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType to String uses the runtime conversion: a Nothing
                ' slot gives Nothing, and a number becomes its text, so 5 reads as "5"; a type
                ' that conversion cannot handle raises InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same single-String shape as the class above. Every read of Result repeats the error and
    ''' cancellation check before touching slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Fakture_SpojiSrodneStavkeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Rethrows before indexing, so a failed call whose results array is Nothing still
                ' surfaces the original error rather than a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-String completion holder; slot 0 is the only slot read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Fakture_SpojiUFokusiranuStavkuCompletedEventArgs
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
    ''' Single-String completion holder with the same checks; any slots past 0 in the array are
    ''' ignored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Fakture_SpojiSelektiraneCompletedEventArgs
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
    ''' Single-String completion holder. Result is read-only and converts on every access, so
    ''' repeated reads of a numeric slot produce a new string each time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Fakture_SpojiIsteSifreCompletedEventArgs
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
    ''' Two-slot completion holder: an Integer in slot 0 exposed as odgovor and a String in slot 1
    ''' exposed as Result. Here the string is the second slot, unlike the single-String classes
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Rascjep_OstaliPoProdajiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 goes through the runtime integer conversion: Nothing gives 0 and a numeric string
        ''' such as "12" gives 12, so a 0 here does not show that the service sent 0.
        ''' </summary>
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        ''' <summary>
        ''' Both properties run the same failure check, so on a failed call either one throws,
        ''' whichever is read first.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-String completion holder; Result reads slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Rascjep_TransformacijaCompletedEventArgs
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
    ''' Same two-slot layout as Rascjep_OstaliPoProdaji: Integer odgovor in slot 0, String Result in
    ''' slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Inventure_MobilniCitaciCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to 0 rather than throwing, and a value outside Integer's
                ' range raises OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot gives Nothing; numbers are converted to text.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot holder with Integer odgovor in slot 0 and String Result in slot 1, identical in
    ''' behaviour to the one above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Kalkulacije_MobilniCitaciCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot holder: odgovor converts slot 0 to Integer and Result converts slot 1 to String,
    ''' each after the failure check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Fakture_MobilniCitaciCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot holder laid out like the other odgovor classes; the array must hold at least two
    ''' elements or Result throws IndexOutOfRangeException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Prijenosnice_MobilniCitaciCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property odgovor() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Three-slot completion holder in the order flag, message, bytes: IsZip in slot 0, sMessage in
    ''' slot 1, Result in slot 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Report_PrometFakturaByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property IsZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Runtime Boolean conversion: a Nothing slot reads as False, and the strings
                ' "True" and "False" are parsed, so False may mean the value was simply absent.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the message, between the flag and the bytes.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting to Byte() is a plain reference cast: Nothing stays Nothing, and any
                ' object that is not a byte array raises InvalidCastException. The returned array
                ' is the same object held in the results array, not a copy.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same flag, message, bytes order as Report_PrometFakturaByte: slots 0, 1 and 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Report_PrometFakturaByte_PoDanimaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property IsZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference cast of slot 2; a three-element array is the minimum for this property
                ' to read without IndexOutOfRangeException.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same flag, message, bytes slot order as the two report classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Report_PrometKalkulacijaByteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property IsZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the byte array held in slot 2 itself; callers that modify it also modify
                ' what this object holds.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion holder whose single result is a DataSet in slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Oboji_BezPrometaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataSet: Nothing passes through as Nothing, and any other type
                ' raises InvalidCastException; the caller receives the same DataSet object that is
                ' stored in the array.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-DataSet completion holder, read from slot 0 after the failure check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Cjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Three-slot holder whose order differs from the report classes: sMessage in slot 0, isZip in
    ''' slot 1, bytes in slot 2. Code that copies slot logic between these classes must follow each
    ''' class's own indexes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Kalkulacije_GridStavkeIzNarudzbiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is the message here, where the report classes keep the flag in slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property isZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is converted with the runtime Boolean rules, so Nothing reads as False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-String completion holder; Result reads slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Kalkulacija_ServisIzNarudzbeCompletedEventArgs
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
    ''' Single-String completion holder with the usual rethrow before the slot 0 conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Kalkulacija_RasporedZavisnihTroskovaCompletedEventArgs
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
    ''' Same message, flag, bytes order as Kalkulacije_GridStavkeIzNarudzbi: slots 0, 1, 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RadniNalozi_ServisPoProdajiGridCompletedEventArgs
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
        
        Public ReadOnly Property isZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference cast of slot 2 to a byte array, returning that same array rather than
                ' a copy.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-String completion holder; Result reads slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RadniNalozi_NaOsnovuProdajeCompletedEventArgs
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
    ''' Two-slot holder: a String message in slot 0 and a DataSet in slot 1, so here Result is the
    ''' second slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Normativi_IzlazCompletedEventArgs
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
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference cast; a Nothing DataSet in slot 1 is returned as Nothing without
                ' error.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot holder with the message first and an Integer result second.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class PrijenosniceIzKorpiServisCompletedEventArgs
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
        
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Runtime Integer conversion of slot 1: Nothing gives 0, so a zero Result cannot
                ' be told apart from a missing value.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for EvviriaUpravitelj_Kreiranje_i_KnjizenjeFaktura, with two String
    ''' slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class EvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Slot 0 message; the runtime String conversion returns Nothing for an empty slot.
        ''' </summary>
        Public ReadOnly Property sMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Reads slot 1 after the same failure check, so on error neither string is returned.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments for EvviriaUpravitelj_PrintanjePriznanica. The message is in slot 0 and
    ''' the DataSet in slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class EvviriaUpravitelj_PrintanjePriznanicaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Message read from slot 0 after the failure check.
        ''' </summary>
        Public ReadOnly Property sMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference cast to DataSet, sharing the stored object with the caller.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Three-slot holder in message, flag, bytes order, matching Kalkulacije_GridStavkeIzNarudzbi
    ''' rather than the Report_Promet classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class Report_ProdajaPoKupcimaCompletedEventArgs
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
        
        Public ReadOnly Property isZip() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Runtime Boolean conversion of slot 1; Nothing reads as False.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference cast of slot 2; Nothing passes through, and a non-array value raises
                ' InvalidCastException.
                Return CType(Me.results(2),Byte())
            End Get
        End Property
    End Class
End Namespace
