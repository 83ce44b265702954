' Message contracts that the proxy names and no file declared, written in the generated shape of their siblings.
Option Strict Off
Option Explicit On


Namespace CloudTemplates
    
    ''' <summary>
    ''' Request wrapper: because IsWrapped is true, the body members travel inside a TemplateReq
    ''' element in the contract's namespace, while header members go to the SOAP header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TemplateReq", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TemplateReq
        
        ''' <summary>
        ''' FirmaID is sent as a SOAP header, outside the TemplateReq wrapper, so it takes no part
        ''' in the body order.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' iID is the first and only element inside the wrapped body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public iID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both parts in one call; the parameters share the field names, so Me. picks the
        ''' fields.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal iID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.iID = iID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to TemplateReq, wrapped in a TemplateResponse element: the byte content rides in a
    ''' header and the title in the body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TemplateResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class TemplateResponse
        
        ''' <summary>
        ''' Bajtovi travels as a SOAP header rather than inside the TemplateResponse wrapper, so a
        ''' reader finds it among the headers.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public Bajtovi() As Byte
        
        ''' <summary>
        ''' Naslov is the single body element, at order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Naslov As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both parts; the array reference is stored as passed, without copying its bytes.
        ''' </summary>
        Public Sub New(ByVal Bajtovi() As Byte, ByVal Naslov As String)
            MyBase.New
            Me.Bajtovi = Bajtovi
            Me.Naslov = Naslov
        End Sub
    End Class
    
End Namespace
