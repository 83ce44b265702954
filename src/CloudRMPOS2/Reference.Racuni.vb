' Defines the wrapped SOAP message contracts for one service operation, plus event-argument types
' that hand the results of asynchronous service calls back to callers. RacuniReq sends FirmaID in
' the SOAP header, and ProdavnicaID and zaSmjenu inside a body wrapper named RacuniReq. RacuniResp
' returns sOdgovor in the header and broj in its body wrapper. Each CompletedEventArgs class keeps
' the results array it is given. It returns the first element, cast to its response type, only
' after checking for an error or cancellation.
Option Strict Off
Option Explicit On

Namespace CloudRMPOS2
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RacuniReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RacuniReq
        
        ''' <summary>
        ''' As a header member, FirmaID travels outside the RacuniReq wrapper element, apart from
        ''' the ordered body members.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order fixes the element sequence inside the wrapper, so ProdavnicaID is serialized
        ''' before zaSmjenu; changing these values changes the wire format the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public ProdavnicaID As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public zaSmjenu As Integer
        
        ''' <summary>
        ''' Leaves FirmaID as Nothing and both numeric members at zero until they are assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the header part and both body parts in one call.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ProdavnicaID As Short, ByVal zaSmjenu As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ProdavnicaID = ProdavnicaID
            Me.zaSmjenu = zaSmjenu
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RacuniResp", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RacuniResp
        
        ''' <summary>
        ''' Like FirmaID on the request, sOdgovor is carried in the SOAP header, not inside the
        ''' RacuniResp body wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute(Namespace:="http://tempuri.org/")>  _
        Public sOdgovor As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public broj As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal sOdgovor As String, ByVal broj As Integer)
            MyBase.New
            Me.sOdgovor = sOdgovor
            Me.broj = broj
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class SaveZagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the completed call; Result reads only element 0.
        ''' </summary>
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' RaiseExceptionIfNecessary throws if the call failed or was cancelled, so results is read
        ''' only after success; if element 0 is not a RobnoSnimiResponse, the CType throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As RobnoSnimiResponse
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RobnoSnimiResponse)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class POS_VauceriDajStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Uses the same check-then-cast order as the class above, yielding a VauceriRespon.
        ''' </summary>
        Public ReadOnly Property Result() As VauceriRespon
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),VauceriRespon)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class POS_ProvjeraRacuna_KrajSmjeneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Public Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the RacuniResp contract defined above, so callers get both the header value
        ''' sOdgovor and the body value broj.
        ''' </summary>
        Public ReadOnly Property Result() As RacuniResp
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RacuniResp)
            End Get
        End Property
    End Class
End Namespace
