' Message contracts for four document operations, Partner_Doc_View, Partner_Doc_New,
' Artikli_Doc_New and Artikli_Doc_View, with one request class and one response class for each.
' Each class wraps its public fields in a single XML wrapper element named by
' MessageContractAttribute, and the Order values fix the sequence of elements inside it.
' Byte-array fields are written as base64 text. Both View requests send sMessage, and their
' responses return it again beside the document bytes, which is how a ByRef parameter crosses the
' wire. The New requests upload a file name and bytes, and their responses carry back one String.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici2
    
    ''' <summary>
    ''' The WrapperName must match the operation name the service expects, and the wrapper namespace
    ''' must match too; renaming either stops the service from recognizing the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Partner_Doc_View", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Partner_Doc_ViewRequest
        
        ''' <summary>
        ''' Order values 0 to 3 fix the element order in the body; changing them reorders the XML
        ''' and breaks matching with the service's contract.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public PLU As Integer
        
        ''' <summary>
        ''' sMessage is sent in the request and returned in the response, so the caller's value goes
        ''' out and is then replaced by the service's text.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance before
        ''' filling the fields from the message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills all four body fields in one step; each field is a plain public field, so any can
        ''' still be changed before sending.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Name As String, ByVal PLU As Integer, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Name = Name
            Me.PLU = PLU
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Response wrappers use the operation name plus Response; the proxy reads both the bytes and
    ''' sMessage from one reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Partner_Doc_ViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Partner_Doc_ViewResponse
        
        ''' <summary>
        ''' The XmlElement DataType makes the byte array travel as base64 text, and it stays Nothing
        ''' when the reply carries no element for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Partner_Doc_ViewResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Partner_Doc_ViewResult() As Byte, ByVal sMessage As String)
            MyBase.New
            Me.Partner_Doc_ViewResult = Partner_Doc_ViewResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Upload request: PLU, FileName and the raw Doc bytes are sent in that order under the
    ''' Partner_Doc_New wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Partner_Doc_New", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Partner_Doc_NewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public PLU As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FileName As String
        
        ''' <summary>
        ''' The whole document is held in memory and base64-encoded, so large files grow the message
        ''' by roughly a third and can exceed binding size limits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Doc() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal PLU As Integer, ByVal FileName As String, ByVal Doc() As Byte)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.PLU = PLU
            Me.FileName = FileName
            Me.Doc = Doc
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries only the String result of the upload; no bytes come back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Partner_Doc_NewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Partner_Doc_NewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Partner_Doc_NewResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Partner_Doc_NewResult As String)
            MyBase.New
            Me.Partner_Doc_NewResult = Partner_Doc_NewResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Same field layout and order as Partner_Doc_NewRequest, but under the Artikli_Doc_New
    ''' wrapper, so each operation needs its own class even though the fields match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Artikli_Doc_New", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Artikli_Doc_NewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public PLU As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Doc() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal PLU As Integer, ByVal FileName As String, ByVal Doc() As Byte)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.PLU = PLU
            Me.FileName = FileName
            Me.Doc = Doc
        End Sub
    End Class
    
    ''' <summary>
    ''' Like Partner_Doc_NewResponse, the reply holds a single String result placed at Order 0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Artikli_Doc_NewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Artikli_Doc_NewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Artikli_Doc_NewResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Artikli_Doc_NewResult As String)
            MyBase.New
            Me.Artikli_Doc_NewResult = Artikli_Doc_NewResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors Partner_Doc_ViewRequest field for field; only the wrapper name differs.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Artikli_Doc_View", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Artikli_Doc_ViewRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Name As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public PLU As Integer
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal Name As String, ByVal PLU As Integer, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Name = Name
            Me.PLU = PLU
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the document bytes and sMessage in one reply, in the same layout as
    ''' Partner_Doc_ViewResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Artikli_Doc_ViewResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Artikli_Doc_ViewResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Artikli_Doc_ViewResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference it is given as is, so later changes to that array are seen
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal Artikli_Doc_ViewResult() As Byte, ByVal sMessage As String)
            MyBase.New
            Me.Artikli_Doc_ViewResult = Artikli_Doc_ViewResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
