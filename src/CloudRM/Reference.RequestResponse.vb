' Message contracts that the proxy names and no file declared, written in the generated shape of their siblings.
Option Strict Off
Option Explicit On


Namespace CloudRM
    
    ''' <summary>
    ''' Wrapped message contract: WCF writes the body members inside one element named by
    ''' WrapperName in the wrapper namespace. The service's reply must use the same wrapper name and
    ''' namespace, or the body members are not matched and stay unset. DebuggerStepThrough keeps the
    ''' debugger from stepping into these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoResponse
        
        ''' <summary>
        ''' Marked as a header, so the DataTable travels in the SOAP header and not inside the
        ''' wrapper element. Moving it to the body would change the message shape that both sides
        ''' expect.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public retDS As System.Data.DataTable
        
        ''' <summary>
        ''' Order 0 makes this string the first and only child of the RobnoResponse wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets both parts in one step without checks, so the DataTable instance passed in is the
        ''' one that gets serialized.
        ''' </summary>
        Public Sub New(ByVal retDS As System.Data.DataTable, ByVal sMessage As String)
            MyBase.New
            Me.retDS = retDS
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same shape as RobnoResponse, except that its header carries a whole DataSet, with
    ''' all its tables, rather than a single DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoResponseDS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoResponseDS
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public returnDS As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills the header and body together; a Nothing DataSet or message is stored exactly as
        ''' passed.
        ''' </summary>
        Public Sub New(ByVal returnDS As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.returnDS = returnDS
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract: FirmaID goes out as a SOAP header, and ZagID is the only element inside
    ''' the RobnoStavkeRequest wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="RobnoStavkeRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class RobnoStavkeRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' ZagID is an Integer value type, so an instance built with the parameterless constructor
        ''' sends 0 rather than leaving the element empty.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ZagID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no members, so the reply is just an empty wrapper element. A caller learns only that the
    ''' call returned without a fault.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteStaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteStaResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapper is named after the operation, not after the class, so this contract is the body
    ''' sent by the XML_RM_Export call. Unlike RobnoStavkeRequest, both values travel in the body
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="XML_RM_Export", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class XML_RM_ExportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Order 1 places ZagID after FirmaID inside the wrapper; swapping the Order values changes
        ''' the element sequence on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=1)>  _
        Public ZagID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ZagID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ZagID = ZagID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="XML_RM_ExportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class XML_RM_ExportResponse
        
        ''' <summary>
        ''' The DataType setting takes effect when the XmlSerializer handles this contract and marks
        ''' the bytes as base64Binary. The array reaches the caller as one block, not as a stream.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public XML_RM_ExportResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal XML_RM_ExportResult() As Byte)
            MyBase.New
            Me.XML_RM_ExportResult = XML_RM_ExportResult
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="XML_RM_ImportResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class XML_RM_ImportResponse
        
        ''' <summary>
        ''' The import result comes back as a single string element and is not parsed here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public XML_RM_ImportResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal XML_RM_ImportResult As String)
            MyBase.New
            Me.XML_RM_ImportResult = XML_RM_ImportResult
        End Sub
    End Class
    
End Namespace
