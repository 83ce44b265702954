' Message contracts that the proxy names and no file declared, written in the generated shape of their siblings.
Option Strict Off
Option Explicit On


Namespace CloudRMServisi8
    
    ''' <summary>
    ''' Defines the wrapped request and response message bodies for one service operation: the
    ''' request carries a single string inside its wrapper element, and the response returns a byte
    ''' array that is serialized as base64 text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DimArtikli_UF_Welvilio", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DimArtikli_UF_WelvilioRequest
        
        ''' <summary>
        ''' Order 0 puts this member first in the request wrapper, and it is the wrapper's only body
        ''' member.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Leaves FirmaID as Nothing, so serializers can create an instance before they fill in the
        ''' field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String)
            MyBase.New
            Me.FirmaID = FirmaID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DimArtikli_UF_WelvilioResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DimArtikli_UF_WelvilioResponse
        
        ''' <summary>
        ''' DataType base64Binary makes the XML serializer write and read the array as base64 text,
        ''' so the bytes 1, 2, 3 travel as AQID.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public DimArtikli_UF_WelvilioResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores a reference to the caller's array as the result.
        ''' </summary>
        Public Sub New(ByVal DimArtikli_UF_WelvilioResult() As Byte)
            MyBase.New
            Me.DimArtikli_UF_WelvilioResult = DimArtikli_UF_WelvilioResult
        End Sub
    End Class
    
End Namespace
