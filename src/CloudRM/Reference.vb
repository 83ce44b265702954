Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace CloudRM
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_KarticeRM_Byte", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_KarticeRM_ByteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public NizSifriPlu As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public NizSkladista As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public OdDat As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public DoDat As Date
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public WithDnevna As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public isZip As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=8)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Leaves every body member at its type default. Firma, NizSifriPlu, NizSkladista,
            ' Jezik and sMessage are Nothing, WithDnevna and isZip are False, and OdDat and DoDat
            ' are Date.MinValue. A request built this way sends those defaults unless the fields
            ' are assigned afterwards.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal isZip As Boolean, ByVal sMessage As String)
            ' Parameters follow the body members' Order 0 to 8, so a positional call must pass
            ' values in that sequence. For example, the sixth argument lands in WithDnevna, which
            ' is Order 5, and the eighth in isZip, which is Order 7.
            MyBase.New
            ' Me. is required on every assignment because each parameter shadows the field of the
            ' same name. Without it, the statement would assign the parameter to itself and leave
            ' the field at its default.
            Me.Firma = Firma
            Me.NizSifriPlu = NizSifriPlu
            Me.NizSkladista = NizSkladista
            ' OdDat and DoDat are value-type Dates, so unlike the string members they can never be
            ' Nothing. If a caller passes Nothing, the parameter arrives as Date.MinValue and is
            ' stored and sent as that value.
            Me.OdDat = OdDat
            Me.DoDat = DoDat
            Me.WithDnevna = WithDnevna
            Me.Jezik = Jezik
            ' isZip and sMessage reappear in Report_KarticeRM_ByteResponse at Order 1 and 2, so
            ' both names are carried in the request and again in the reply.
            Me.isZip = isZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Report_KarticeRM_ByteResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Report_KarticeRM_ByteResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Report_KarticeRM_ByteResult() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public isZip As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' The default state has Report_KarticeRM_ByteResult as Nothing rather than an empty
            ' array, so readers must test for Nothing before using its Length.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Report_KarticeRM_ByteResult() As Byte, ByVal isZip As Boolean, ByVal sMessage As String)
            ' The base64Binary setting on the result field means the bytes travel as base64 text
            ' inside the result element. For example, the three bytes {1, 2, 3} are written as the
            ' four characters AQID.
            MyBase.New
            ' Stores the caller's array reference itself. Later changes to that array's elements
            ' show through Report_KarticeRM_ByteResult, because arrays are reference types.
            Me.Report_KarticeRM_ByteResult = Report_KarticeRM_ByteResult
            ' isZip is a plain Boolean stored beside the bytes. Nothing in this class reads it or
            ' transforms the byte array according to it.
            Me.isZip = isZip
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_Statistika2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RM_Statistika2Request
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Knjizeno_0Ne_1Da_2Svi As Short
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public isPredracuni As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public VS_Minus1Sva As Short
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' FirmaID, Jezik and sMessage start as Nothing, isPredracuni as False, and both Short
            ' members as 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal sMessage As String)
            ' Parameter order matches body Order 0 to 5. The two Short members hold -32768 to
            ' 32767, and no range or value check is made here, so any Short a caller supplies is
            ' stored and sent as given.
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Jezik = Jezik
            Me.Knjizeno_0Ne_1Da_2Svi = Knjizeno_0Ne_1Da_2Svi
            ' isPredracuni sits between the two Short members at Order 3. Because the three middle
            ' parameters mix Short and Boolean, swapping two of them in a positional call can
            ' still compile under Option Strict Off through implicit conversion.
            Me.isPredracuni = isPredracuni
            Me.VS_Minus1Sva = VS_Minus1Sva
            ' sMessage is the last member here, at Order 5, and it is also the last member of
            ' RM_Statistika2Response, at Order 1.
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_Statistika2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RM_Statistika2Response
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RM_Statistika2Result() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Both RM_Statistika2Result and sMessage start as Nothing. A reply read into this
            ' shape without a result element leaves the array as Nothing, not as an empty array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal RM_Statistika2Result() As Byte, ByVal sMessage As String)
            ' Takes the result bytes and then the message, matching body Order 0 and 1. The byte
            ' array is kept by reference, as in the other response classes.
            MyBase.New
            Me.RM_Statistika2Result = RM_Statistika2Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_Statistika3", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RM_Statistika3Request
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=2)>  _
        Public Knjizeno_0Ne_1Da_2Svi As Short
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=3)>  _
        Public isPredracuni As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=4)>  _
        Public VS_Minus1Sva As Short
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=5)>  _
        Public IsPreracunskaMarza As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=6)>  _
        Public SaProfit As Short
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=7)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' IsPreracunskaMarza starts as False and SaProfit as 0. The five members shared with
            ' RM_Statistika2Request get the same defaults as there.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal IsPreracunskaMarza As Boolean, ByVal SaProfit As Short, ByVal sMessage As String)
            ' The first five parameters and their Order values match RM_Statistika2Request.
            ' IsPreracunskaMarza (Order 5) and SaProfit (Order 6) are inserted before sMessage,
            ' which moves sMessage from Order 5 to Order 7. A positional call copied from the
            ' other constructor must add the two new arguments before the message, e.g. (id, lang,
            ' k, p, v, marza, profit, msg).
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Jezik = Jezik
            Me.Knjizeno_0Ne_1Da_2Svi = Knjizeno_0Ne_1Da_2Svi
            Me.isPredracuni = isPredracuni
            Me.VS_Minus1Sva = VS_Minus1Sva
            Me.IsPreracunskaMarza = IsPreracunskaMarza
            ' SaProfit is a Short, not a Boolean, so it can carry values other than 0 and 1. This
            ' class does not restrict it.
            Me.SaProfit = SaProfit
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RM_Statistika3Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RM_Statistika3Response
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public RM_Statistika3Result() As Byte
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Both fields start as Nothing, as in RM_Statistika2Response.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal RM_Statistika3Result() As Byte, ByVal sMessage As String)
            ' Has the same field types and order as RM_Statistika2Response. The two replies differ
            ' only in their wrapper element name and result element name, which are set by the
            ' attributes.
            MyBase.New
            Me.RM_Statistika3Result = RM_Statistika3Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PrintReports_LabeleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's output values by position. sMessage reads slot 0 and Result reads slot
        ''' 1, so the array needs at least two elements for both reads to succeed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState go to AsyncCompletedEventArgs, which exposes them as
        ''' Error, Cancelled and UserState. Only results is kept in this class.
        ''' </summary>
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored by reference and not checked. If it has fewer elements than a
            ' property expects, the failure appears only later, as IndexOutOfRangeException when
            ' that property reads the missing slot.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' RaiseExceptionIfNecessary runs before any slot is read. If Error is set, it
                ' throws a TargetInvocationException that wraps the error, and if Cancelled is
                ' True, it throws InvalidOperationException. So on a failed or cancelled call the
                ' results array is never touched.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType from Object converts at run time. A String slot
                ' is returned unchanged, a slot holding Nothing gives Nothing, and a non-string
                ' value such as the Integer 42 comes back as the text "42".
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to DataSet is a reference conversion. A DataSet slot is returned as the
                ' same object, a slot holding Nothing gives Nothing, and any other object type
                ' throws InvalidCastException.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Narudzba_ExcelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same two-slot layout as PrintReports_LabeleCompletedEventArgs: message text in
        ''' slot 0 and a DataSet in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                ' Reading sMessage after a failed call throws instead of returning text. A handler
                ' that wants to examine the outcome without an exception should check Error and
                ' Cancelled first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' If slot 1 holds Nothing, Result returns Nothing with no error, so callers must
                ' test it before reading tables from it.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Rok_SnimiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single-slot layout: only index 0 is read, as an Integer. There is no separate message
        ''' property.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Performs the same error and cancellation check as the other args classes, so
                ' Result cannot be read from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' For a value-type target, CType of a slot holding Nothing returns 0 rather than
                ' throwing, so a missing value reads the same as a real 0. A boxed Long of
                ' 5000000000 is outside the Integer range and would throw OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PrintZaostaciCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: message in slot 0, DataSet in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 converted to String. A slot holding Nothing gives Nothing, not an
                ' empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot 1 value that is not a DataSet throws InvalidCastException here, after the
                ' error check has passed.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SerijskiSingleSaveCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message in slot 0 and Integer result in slot 1. This is the reverse of
        ''' Rok_SnimiCompletedEventArgs, where the Integer sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Rethrows any stored error before returning slot 0 as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A String slot holding digits such as "17" is parsed to 17 under Option Strict
                ' Off, while non-numeric text throws InvalidCastException. A slot holding Nothing
                ' gives 0.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SerijskiSingleBrisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single slot: only an Integer at index 0 is read.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to Integer. A slot holding Nothing gives 0, the same result as a
                ' stored 0.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class OL_PecatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: message in slot 0, DataSet in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Has the same error check and String conversion as the other sMessage readers. It
                ' depends only on slot 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1, so a one-element results array throws IndexOutOfRangeException
                ' here even though sMessage still works.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_IzRadnihNalogaServisaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message in slot 0 and Integer result in slot 1, the same layout as
        ''' SerijskiSingleSaveCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A Double in slot 1 such as 2.5 is converted by CType with banker's rounding,
                ' giving 2, while 3.5 gives 4.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridDnevnihFakturaZaPrijenosniceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message in slot 0 and a DataTable, not a DataSet, in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' DataSet and DataTable are unrelated types, so a DataSet placed in slot 1 throws
                ' InvalidCastException here rather than being converted.
                Return CType(Me.results(1),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridDnevnihFakturaZaKalkulacijeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same message and DataTable layout as
        ''' PopulateGridDnevnihFakturaZaPrijenosniceCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataTable
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 must hold a DataTable or Nothing. Any other type throws
                ' InvalidCastException.
                Return CType(Me.results(1),System.Data.DataTable)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_IzPrijenosnicaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Message in slot 0 and Integer result in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot holding Nothing gives 0, and a Boolean True converts to -1, following
                ' Visual Basic's conversion rules.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Report_TopArtikliCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is exposed as sOdgovor rather than sMessage. The layout is otherwise message text
        ''' followed by a DataSet in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sOdgovor() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Applies the same error check and String conversion as the sMessage readers,
                ' under a different property name.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads the DataSet from slot 1 after the error check.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class NaruzbeDob_DonesiNCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single String is read from slot 0 as Result. There is no separate message property.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot holding Nothing gives Nothing, and a number is returned as its text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_PopulateGridCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single slot: a DataSet at index 0 with no message. This differs from the two-slot
        ''' classes, where slot 0 is text.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' If slot 0 holds a String, as it does in the two-slot classes, this line throws
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_KreirajCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single String result sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_Zatvori_PoRacunuCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single String result sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_Zatvori_HronoloskiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single String result sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_ReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Nine-slot layout read by position: 0 BrojFakture, 1 DatumFakture, 2 Partner, 3 VPV, 4
        ''' MPV, 5 PDV, 6 Primalac, 7 sMessage, 8 the DataSet. The array needs at least nine
        ''' elements before Result can be read.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property BrojFakture() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Each of the nine properties repeats the error check, so reading several of them
                ' after a failed call throws on the first one.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property DatumFakture() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot holding Nothing gives Date.MinValue instead of an error. A String slot is
                ' parsed as a date using the current culture.
                Return CType(Me.results(1),Date)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Partner() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property VPV() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Double such as 12.5 converts to 12.5D, and a slot holding Nothing gives
                ' 0D.
                Return CType(Me.results(3),Decimal)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property MPV() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 4 with the same Decimal conversion as VPV.
                Return CType(Me.results(4),Decimal)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property PDV() As Decimal
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 5 with the same Decimal conversion as VPV.
                Return CType(Me.results(5),Decimal)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Primalac() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 6 converted to String.
                Return CType(Me.results(6),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' sMessage is at slot 7 here, not slot 0 as in the two-slot classes. A reader
                ' copied from another class must have its index changed.
                Return CType(Me.results(7),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 8 is the last slot read here. An array of exactly eight elements throws
                ' IndexOutOfRangeException on this line only.
                Return CType(Me.results(8),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_ManagerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: message in slot 0, DataSet in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 converted to DataSet. A slot holding Nothing gives Nothing.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_ObrisiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single String result sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class DeleteZagFaktViseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A single String result sits in slot 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class Fakture_OP_Manager_FaktureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: message in slot 0, DataSet in slot 1, the same as
        ''' Fakture_OP_ManagerCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 converted to DataSet after the error check.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PopulateGridInventuraStanjeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Single slot: a DataSet at index 0 with no message.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A String in slot 0 throws InvalidCastException, since only a DataSet or Nothing
                ' can be returned.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ReportInventuraStanjeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: message in slot 0, DataSet in slot 1.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property sMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted to String after the error check.
                Return CType(Me.results(0),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 converted to DataSet after the error check. A slot holding Nothing gives
                ' Nothing.
                Return CType(Me.results(1),System.Data.DataSet)
            End Get
        End Property
    End Class
End Namespace
