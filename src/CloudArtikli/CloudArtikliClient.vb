' Defines the message shapes and asynchronous result wrappers for the article service client.
' SifReq3 and SifResp3Str are wrapped message contracts. FirmaID and Sifra travel as SOAP headers,
' while the other fields go in the body in the sequence set by their Order values. Each
' ...CompletedEventArgs class holds the object array an asynchronous call produces, and its
' properties read fixed positions in it: named parameter values first, the value read by Result
' last. Every property first calls RaiseExceptionIfNecessary, so reading a result after a failed
' or cancelled call throws instead of returning a default.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudArtikli
    
    ''' <summary>
    ''' Request message wrapped in a SifReq3 element. isNew and DSS go inside that wrapper, and
    ''' FirmaID goes outside the body as a header. Moving a field between header and body, or
    ''' renaming the wrapper, changes the XML the service receives. The attributes also make the
    ''' debugger step over this code and hide the type from basic IntelliSense lists.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SifReq3", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SifReq3
        
        ''' <summary>
        ''' Sent as a header, so it takes no part in the body's Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order 0 here and Order 1 on DSS put isNew before DSS in the body. A new body field needs
        ''' its own Order value to keep that sequence fixed.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public isNew As Boolean
        
        ''' <summary>
        ''' The whole DataSet is serialized into the body as one member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DSS As System.Data.DataSet
        
        ''' <summary>
        ''' Leaves FirmaID and DSS as Nothing and isNew as False. The public fields can then be set
        ''' one by one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's DataSet reference, not a copy.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.isNew = isNew
            Me.DSS = DSS
        End Sub
    End Class
    
    ''' <summary>
    ''' Response message wrapped in a SifResp3Str element. Sifra comes back as a header, while
    ''' noviPLU and sMessage are body members in Order 0 then 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SifResp3Str", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SifResp3Str
        
        ''' <summary>
        ''' Read from the headers, separately from the body values.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public Sifra As String
        
        ''' <summary>
        ''' Body member at Order 0, ahead of sMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public noviPLU As Integer
        
        ''' <summary>
        ''' Body member at Order 1, after noviPLU.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Leaves Sifra and sMessage as Nothing and noviPLU as 0 until each field is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets all three parts in one call, in the same order as the field declarations.
        ''' </summary>
        Public Sub New(ByVal Sifra As String, ByVal noviPLU As Integer, ByVal sMessage As String)
            MyBase.New
            Me.Sifra = Sifra
            Me.noviPLU = noviPLU
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a three-slot result: noviPLU at 0, sMessage at 1, the string result at 2. For a
    ''' results array {42, "a", "b"}, noviPLU returns 42, sMessage returns "a" and Result returns
    ''' "b".
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_ArtikalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept as passed in. Each property indexes it by a fixed position without checking its
        ''' length.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, cancel flag and user state go to AsyncCompletedEventArgs, which
        ''' RaiseExceptionIfNecessary checks later.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća parametar {0}.
        '''</summary>
        Public ReadOnly Property noviPLU() As Integer
            Get
                ' Throws when the call failed or was cancelled, so the results array is never
                ' indexed in that case.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType turns a Nothing slot into 0 instead of throwing.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<summary>
        '''Vraća parametar {1}.
        '''</summary>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 holds the message. It follows noviPLU because named values precede the
                ' result.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The value read by Result sits at the last slot, index 2.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Brisi_ArtikalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 0 only after the error and cancel checks pass.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot result: message at 0, byte array at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsvjeziSlikeLokalnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća parametar {0}.
        '''</summary>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored array itself. Every reader of the same args object gets the
                ' same array instance, and a Nothing slot gives Nothing.
                Return CType(Me.results(1),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DodajArtikalNaSkladisteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot result: message at 0, Integer result at 1. For {"x", 7}, sMessage is "x" and Result
    ''' is 7.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PromjenaSifreArtiklaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća parametar {0}.
        '''</summary>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' CType unboxes the Integer. A Nothing slot yields 0, which callers cannot tell
                ' apart from a real 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Brisi_BarKodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0, like the single barcode variant.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Brisi_Barkod_SviZaArtikalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_BarKodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_CijenaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsvjeziStatusAktivnoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class VratiArtikalCjenovnikuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class BrisiArtikalIzCjenovnikaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Brisi_SkladCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Brisi_SkladAkcijaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot result: message at 0, Short result at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_SkladCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća parametar {0}.
        '''</summary>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As Short
            Get
                Me.RaiseExceptionIfNecessary
                ' CType converts the slot to Short under Option Strict Off. A boxed number outside
                ' -32768 to 32767 raises OverflowException instead of being truncated.
                Return CType(Me.results(1),Short)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Two-slot result, with the message exposed as sMsg rather than sMessage: message at 0,
    ''' Integer result at 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_SkladAkcijaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća parametar {0}.
        '''</summary>
        Public ReadOnly Property sMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Same position as sMessage in the sibling classes. Only the property name
                ' differs.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Three-slot result: tmpID at 0, errMsg at 1, Integer result at 2. For {15, "", 1}, tmpID is
    ''' 15, errMsg is empty and Result is 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Snimi_ArtikliGrupeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća parametar {0}.
        '''</summary>
        Public ReadOnly Property tmpID() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to 0 under Option Strict Off.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
        
        '''<summary>
        '''Vraća parametar {1}.
        '''</summary>
        Public ReadOnly Property errMsg() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 holds the message text between the two Integer values.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The result sits last, after both named values.
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Brisi_ArtikliGrupeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OsvjeziPravaNaSkladistuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: the string at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DodajMeneNaSvaSkladistaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: a DataSet at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridPravaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet reference. Changes a handler makes to it are seen by
                ' anyone else holding the same args.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Single-slot result: a Long at index 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Artikli_DajSljedeciBrojCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<summary>
        '''Vraća vrijednost koja predstavlja rezultat poziva.
        '''</summary>
        Public ReadOnly Property Result() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' CType widens a boxed Integer in this slot to Long, and turns a Nothing slot into
                ' 0.
                Return CType(Me.results(0),Long)
            End Get
        End Property
    End Class
    
End Namespace
