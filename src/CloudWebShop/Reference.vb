' Message contracts that the proxy names and no file declared, written in the generated shape of their siblings.
Option Strict Off
Option Explicit On


Namespace CloudWebShop
    
    ''' <summary>
    ''' Reply wrapped in an ArtikliGrupaResponse element: the DataSet goes in a SOAP header and the
    ''' message text is the only body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ArtikliGrupaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ArtikliGrupaResponse
        
        ''' <summary>
        ''' retDS is a header member, so the whole DataSet is serialized outside the body wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public retDS As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both parts; retDS keeps the reference to the DataSet passed in.
        ''' </summary>
        Public Sub New(ByVal retDS As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.retDS = retDS
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
