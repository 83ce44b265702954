' Message contracts that the proxy names and no file declared, written in the generated shape of their siblings.
Option Strict Off
Option Explicit On


Namespace CloudRMServisi
    
    ''' <summary>
    ''' Serialized as a wrapped message. Body members go inside an element named ServisiResponseDT
    ''' in the tempuri.org namespace, while header members travel in the SOAP header beside it. Both
    ''' the wrapper name and each field's name appear on the wire, so renaming either breaks
    ''' matching with the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiResponseDT", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiResponseDT
        
        ''' <summary>
        ''' A header member takes its element name from the field, so XDT is sent as a header called
        ''' XDT that carries the whole DataTable, outside the body wrapper.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public XDT As System.Data.DataTable
        
        ''' <summary>
        ''' This is the only body member, so Order 0 places it first and alone inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String
        
        ''' <summary>
        ''' Lets a message be created empty and then filled field by field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both fields with no checks, so a Nothing argument is kept as given.
        ''' </summary>
        Public Sub New(ByVal XDT As System.Data.DataTable, ByVal sOdgovor As String)
            MyBase.New
            Me.XDT = XDT
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiResponse
        
        ''' <summary>
        ''' ServisiResponse declares only header members, so its body holds an empty ServisiResponse
        ''' wrapper and both values come from the SOAP header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public SMessgae As String
        
        ''' <summary>
        ''' odgovor is an Integer value type, so an instance made with the empty constructor holds
        ''' 0, not Nothing.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public odgovor As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal SMessgae As String, ByVal odgovor As Integer)
            MyBase.New
            Me.SMessgae = SMessgae
            Me.odgovor = odgovor
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequestID", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiRequestID
        
        ''' <summary>
        ''' FirmaID goes in the header here and in the two request types below. The body carries the
        ''' operation's own argument, which is an Integer here and a DataTable or a String in the
        ''' others.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' ID is a value type, so a message made with the empty constructor sends 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public ID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal ID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ID = ID
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequest", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' The DataTable is serialized as a whole into the body, so its size counts against the
        ''' binding's message size limits.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public xDT As System.Data.DataTable
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.xDT = xDT
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiRequest2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiRequest2
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Uses the same header as ServisiRequest, but the body carries a String under the name
        ''' xNiz instead of a DataTable.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public xNiz As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal FirmaID As String, ByVal xNiz As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.xNiz = xNiz
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="ServisiResponseDS", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class ServisiResponseDS
        
        ''' <summary>
        ''' Mirrors ServisiResponseDT but carries a whole DataSet in the header instead of a single
        ''' DataTable.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public xDS As System.Data.DataSet
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal xDS As System.Data.DataSet, ByVal sOdgovor As String)
            MyBase.New
            Me.xDS = xDS
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no members, so the reply is just an empty DeleteStaNormResponse wrapper. Receiving
    ''' it only tells the caller that the call completed.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="DeleteStaNormResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class DeleteStaNormResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Servisi_ExportDeklaracijaResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Servisi_ExportDeklaracijaResponse
        
        ''' <summary>
        ''' The byte array is carried as base64 text inside the body, and the XmlElement setting
        ''' applies when the XmlSerializer formats the message. The field name is also the element
        ''' name expected from the service.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Servisi_ExportDeklaracijaResult() As Byte
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference itself, so later changes to the caller's array show
        ''' through this field.
        ''' </summary>
        Public Sub New(ByVal Servisi_ExportDeklaracijaResult() As Byte)
            MyBase.New
            Me.Servisi_ExportDeklaracijaResult = Servisi_ExportDeklaracijaResult
        End Sub
    End Class
    
End Namespace
