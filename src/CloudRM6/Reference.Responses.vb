' Message contracts that the proxy names and no file declared, written in the generated shape of their siblings.
Option Strict Off
Option Explicit On


Namespace CloudRM6
    
    ''' <summary>
    ''' Wrapped message contract. Odgovor is written inside a body element named ResponseVN in the
    ''' tempuri.org namespace, while NoviBroj travels outside that wrapper as a SOAP header.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ResponseVN", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ResponseVN
        
        ''' <summary>
        ''' Serialized into the SOAP headers, not into the ResponseVN body wrapper, so the receiving
        ''' side reads it from the message headers.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public NoviBroj As String
        
        ''' <summary>
        ''' Order 0 puts Odgovor first inside the wrapper. A body member added later needs its own
        ''' Order value to keep a fixed position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Odgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies both values as given, so a Nothing argument leaves that member Nothing.
        ''' </summary>
        Public Sub New(ByVal NoviBroj As String, ByVal Odgovor As String)
            MyBase.New
            Me.NoviBroj = NoviBroj
            Me.Odgovor = Odgovor
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoResponse
        
        ''' <summary>
        ''' The DataTable travels as a header, not in the body; only sMessage sits inside the
        ''' RobnoResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public retDS As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal retDS As System.Data.DataTable, ByVal sMessage As String)
            MyBase.New
            Me.retDS = retDS
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
