' Message contracts that the proxy names and no file declared, written in the generated shape of their siblings.
Option Strict Off
Option Explicit On


Namespace CloudBudzet
    
    ''' <summary>
    ''' Request message for the grid operation. IsWrapped false means the message contract adds no
    ''' element of its own around its body parts, so the SOAP body holds only the Body member,
    ''' written as an element named Budzet_PopulateGrid. That element therefore acts as the
    ''' operation wrapper, and its name and namespace have to match what the service expects for
    ''' this operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_PopulateGridRequest
        
        ''' <summary>
        ''' The tag on the wire comes from the Name and Namespace in this attribute, not from the
        ''' body class name, so renaming the body class leaves the XML unchanged. As the only member
        ''' at Order 0, it is the first and sole child of the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_PopulateGrid", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_PopulateGridRequestBody
        
        ''' <summary>
        ''' Leaves Body at Nothing, so a caller using this constructor has to assign Body before the
        ''' request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the passed body rather than a copy, so any change made to that
        ''' object before the call goes out is what gets serialized.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_PopulateGridRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameters of the grid request. Its fields become child elements of the Budzet_PopulateGrid
    ''' element, in ascending Order, in the namespace set here. Because DataMember sets no Name,
    ''' each element is named after its field, so renaming a field renames the element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_PopulateGridRequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false drops a Nothing FirmaID from the XML instead of writing a nil
        ''' element, so the receiving side gets no FirmaID element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Godina keeps the default EmitDefaultValue, so it is written even when it is zero.
        ''' Example: New(Nothing, 0) serializes to a body holding only a Godina element with 0, and
        ''' no FirmaID element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Godina As Integer
        
        ''' <summary>
        ''' Both fields start at their defaults, Nothing and 0, so sending this object unchanged
        ''' produces a body with only a Godina element of 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments come in the same sequence as the Order values, FirmaID first and Godina
        ''' second.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Godina As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Godina = Godina
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for the grid call. Being unwrapped, it expects the SOAP body to hold one
    ''' element named Budzet_PopulateGridResponse, whose content is read into Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_PopulateGridResponse
        
        ''' <summary>
        ''' The Response suffix in this Name is what separates the reply element from the request
        ''' element above; both live in the same namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_PopulateGridResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_PopulateGridResponseBody
        
        ''' <summary>
        ''' Body stays Nothing until a reply is read into it or a caller assigns one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an existing body object by reference, the same way the request side does.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_PopulateGridResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Content of the grid reply: a single DataSet field and nothing else, so this reply carries no
    ''' separate message text.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_PopulateGridResponseBody
        
        ''' <summary>
        ''' DataSet implements IXmlSerializable, so it writes and reads its own XML inside this
        ''' element. With EmitDefaultValue false a Nothing data set is left out, and when a reply
        ''' lacks the element the field stays Nothing, so check it before touching its Tables.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_PopulateGridResult As System.Data.DataSet
        
        ''' <summary>
        ''' The data set field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the given DataSet object itself, so later edits to its tables show through this
        ''' field.
        ''' </summary>
        Public Sub New(ByVal Budzet_PopulateGridResult As System.Data.DataSet)
            MyBase.New
            Me.Budzet_PopulateGridResult = Budzet_PopulateGridResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the Budzet_Brisi operation, built like the grid request: unwrapped, one
    ''' body member, with the element name taken from the attribute on Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_BrisiRequest
        
        ''' <summary>
        ''' Budzet_Brisi and the namespace here must match what the service expects, because no
        ''' wrapper is added around this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Brisi", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_BrisiRequestBody
        
        ''' <summary>
        ''' Body is Nothing after this constructor and has to be set before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body reference as passed; no copy is made.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_BrisiRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Parameters for Budzet_Brisi: FirmaID at position 0 and the integer ID at position 1. Like
    ''' every data contract in this file, it uses the same XML namespace as the message body
    ''' members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_BrisiRequestBody
        
        ''' <summary>
        ''' As in the grid request, a Nothing FirmaID is omitted rather than sent as an empty
        ''' element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' ID is always written. Example: New(Nothing, 5) yields a body with a single ID element of
        ''' 5; New(Nothing, 0) still yields an ID element, now holding 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public ID As Integer
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The string argument goes to position 0 and the integer to position 1, matching the Order
        ''' values.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal ID As Integer)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.ID = ID
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Brisi; the SOAP body must contain one element named
    ''' Budzet_BrisiResponse for Body to be filled.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_BrisiResponse
        
        ''' <summary>
        ''' Sole body member at Order 0; its Name carries the Response suffix that pairs it with the
        ''' Budzet_Brisi request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_BrisiResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_BrisiResponseBody
        
        ''' <summary>
        ''' Body is Nothing until a reply is read or a body is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_BrisiResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Content of the Budzet_Brisi reply: a single string result, with no data set and no separate
    ''' message field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_BrisiResponseBody
        
        ''' <summary>
        ''' Omitted on the sending side when Nothing. On the receiving side, a reply without this
        ''' element leaves the field Nothing, so test for Nothing before using the text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_BrisiResult As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given string as the result; Nothing here means the element will not be
        ''' written.
        ''' </summary>
        Public Sub New(ByVal Budzet_BrisiResult As String)
            MyBase.New
            Me.Budzet_BrisiResult = Budzet_BrisiResult
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Snimi: unwrapped, with its one body member written as an element
    ''' named Budzet_Snimi.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_SnimiRequest
        
        ''' <summary>
        ''' Same single-member layout as the other requests: Order 0, element name and namespace
        ''' fixed by this attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Snimi", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_SnimiRequestBody
        
        ''' <summary>
        ''' Leaves Body Nothing; assign it before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the body by reference, so the caller's object is the one serialized.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_SnimiRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Snimi, read from a body element named Budzet_SnimiResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_SnimiResponse
        
        ''' <summary>
        ''' The element name here must match the reply exactly, because the unwrapped contract looks
        ''' for this one element directly under the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_SnimiResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_SnimiResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_SnimiResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Content of the Budzet_Snimi reply: an integer result first and an optional message string
    ''' second. Unlike the report replies below, the result here is a value type, which changes how
    ''' a missing value looks.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_SnimiResponseBody
        
        ''' <summary>
        ''' Without EmitDefaultValue false, the integer is always written, zero included. On
        ''' reading, a reply that lacks this element also leaves it at 0, so a 0 in this field
        ''' cannot tell an absent result from a returned zero.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public Budzet_SnimiResult As Integer
        
        ''' <summary>
        ''' Placed after the integer by Order 1. A Nothing message is left out when writing, and
        ''' after reading the field is Nothing whenever the reply carried no message element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Starts with result 0 and message Nothing, which would serialize as a lone result element
        ''' holding 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the wire order: the integer result first, then the message.
        ''' </summary>
        Public Sub New(ByVal Budzet_SnimiResult As Integer, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_SnimiResult = Budzet_SnimiResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac1. Each Budzet_Report_ request class below has this
    ''' shape: unwrapped, one Body member whose element is named after the operation, and a reply
    ''' whose body holds a DataSet at position 0 and a message string at position 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac1Request
        
        ''' <summary>
        ''' The element written for this request is named Budzet_Report_Obrazac1; the body class
        ''' name plays no part in the tag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac1", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac1RequestBody
        
        ''' <summary>
        ''' Body is left Nothing here and must be assigned before the call.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac1RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac1; Body is read from the element named
    ''' Budzet_Report_Obrazac1Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac1Response
        
        ''' <summary>
        ''' As the only body member, this element is the whole SOAP body content of the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac1Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac1ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac1ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Content of the Budzet_Report_Obrazac1 reply: the report data set first, then a message
    ''' string. The two fields are independent, so either, both or neither may be set after a reply
    ''' is read.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac1ResponseBody
        
        ''' <summary>
        ''' The DataSet writes its own XML through IXmlSerializable. It is omitted when Nothing, and
        ''' stays Nothing after reading a reply that lacked it, so check before reading tables.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac1Result As System.Data.DataSet
        
        ''' <summary>
        ''' Comes after the data set because of Order 1. Since both fields drop out when Nothing, a
        ''' reply can carry text with no data, data with no text, both, or neither; read each field
        ''' on its own.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Both fields start as Nothing, so an unchanged instance serializes to an empty element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the wire order: data set first, message second.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_Obrazac1Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac1Result = Budzet_Report_Obrazac1Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac2, shaped like the Obrazac1 request: unwrapped,
    ''' with a single body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac2Request
        
        ''' <summary>
        ''' Element name Budzet_Report_Obrazac2 at Order 0; changing this Name changes the element
        ''' the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac2", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac2RequestBody
        
        ''' <summary>
        ''' Body remains Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac2RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac2; its body element must be named
    ''' Budzet_Report_Obrazac2Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac2Response
        
        ''' <summary>
        ''' Sole reply body member; if the reply element has a different name or namespace, this
        ''' member does not match it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac2Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac2ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac2ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac2: a DataSet at position 0 and a message string at
    ''' position 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac2ResponseBody
        
        ''' <summary>
        ''' DataMember sets no Name, so the element is called Budzet_Report_Obrazac2Result after the
        ''' field; renaming the field would rename the element and stop it matching the reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac2Result As System.Data.DataSet
        
        ''' <summary>
        ''' The element is named sMessage after the field. It is left out when Nothing, and a reply
        ''' without it leaves the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the data set reference and the message as given, in wire order.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_Obrazac2Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac2Result = Budzet_Report_Obrazac2Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac3, with the same unwrapped single-member layout as
    ''' the other report requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac3Request
        
        ''' <summary>
        ''' Writes the body as an element named Budzet_Report_Obrazac3 in the shared namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac3", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac3RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the given body by reference; edits made to it before sending are serialized.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac3RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac3, read from the element named
    ''' Budzet_Report_Obrazac3Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac3Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac3Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac3ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac3ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac3. The Order values 0 and 1 fix the element sequence:
    ''' the data set element first, then sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac3ResponseBody
        
        ''' <summary>
        ''' Omitted when Nothing, because EmitDefaultValue is false; after reading, Nothing means
        ''' the reply had no data set element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac3Result As System.Data.DataSet
        
        ''' <summary>
        ''' Position 1. Swapping the Order values on these two fields would reverse their sequence
        ''' in the XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Budzet_Report_Obrazac3Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac3Result = Budzet_Report_Obrazac3Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac4, unwrapped like its neighbours.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac4Request
        
        ''' <summary>
        ''' Element name Budzet_Report_Obrazac4 at Order 0, in the same namespace as every other
        ''' contract in this file.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac4", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac4RequestBody
        
        ''' <summary>
        ''' Leaves Body Nothing; assign it before the call is made.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac4RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac4; Body is filled from the
    ''' Budzet_Report_Obrazac4Response element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac4Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac4Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac4ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac4ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac4: report data set, then message string, each
    ''' optional.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac4ResponseBody
        
        ''' <summary>
        ''' Read and written through the DataSet's own IXmlSerializable support; it stays Nothing
        ''' when the reply omits it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac4Result As System.Data.DataSet
        
        ''' <summary>
        ''' Left out when Nothing; check it separately from the data set, since neither implies the
        ''' other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the data set and message in wire order, keeping the DataSet reference as passed.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_Obrazac4Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac4Result = Budzet_Report_Obrazac4Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac8. In this file it comes before the Obrazac7 pair;
    ''' each request is matched by its element name, not by its position in the file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac8Request
        
        ''' <summary>
        ''' Element name Budzet_Report_Obrazac8; Order 0 makes it the only child of the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac8", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac8RequestBody
        
        ''' <summary>
        ''' Body stays Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac8RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac8, read from the element named
    ''' Budzet_Report_Obrazac8Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac8Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac8Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac8ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac8ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac8, with the same two-field layout as the other report
    ''' replies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac8ResponseBody
        
        ''' <summary>
        ''' Element named after this field, Budzet_Report_Obrazac8Result; omitted when Nothing and
        ''' left Nothing when missing from a reply.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac8Result As System.Data.DataSet
        
        ''' <summary>
        ''' Position 1, after the data set; Nothing on either side means no sMessage element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Data set first, message second, as on the wire.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_Obrazac8Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac8Result = Budzet_Report_Obrazac8Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac7, unwrapped with one body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac7Request
        
        ''' <summary>
        ''' Writes the body as the element Budzet_Report_Obrazac7.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac7", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac7RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body reference; no copy is made.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac7RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac7; its body element is
    ''' Budzet_Report_Obrazac7Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac7Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac7Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac7ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac7ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac7: a DataSet and a message string, both optional on
    ''' the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac7ResponseBody
        
        ''' <summary>
        ''' A Nothing data set is not written, and a reply lacking the element leaves this field
        ''' Nothing; guard before reading tables.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac7Result As System.Data.DataSet
        
        ''' <summary>
        ''' Independent of the data set: a reply can carry this text with or without data.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Starts with both fields Nothing, which would serialize as an empty element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Budzet_Report_Obrazac7Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac7Result = Budzet_Report_Obrazac7Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_ObrazacBS, following the same unwrapped single-member
    ''' layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacBSRequest
        
        ''' <summary>
        ''' Element name Budzet_Report_ObrazacBS at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacBS", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacBSRequestBody
        
        ''' <summary>
        ''' Body is Nothing after this constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacBSRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_ObrazacBS, filled from the element named
    ''' Budzet_Report_ObrazacBSResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacBSResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacBSResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacBSResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacBSResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_ObrazacBS: data set at position 0, message at position 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacBSResponseBody
        
        ''' <summary>
        ''' The DataSet serializes itself through IXmlSerializable; with EmitDefaultValue false a
        ''' Nothing value adds no element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_ObrazacBSResult As System.Data.DataSet
        
        ''' <summary>
        ''' Named sMessage on the wire after the field; renaming the field would change the element
        ''' name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments match the wire order of the two fields.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_ObrazacBSResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_ObrazacBSResult = Budzet_Report_ObrazacBSResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_ObrazacPR, shaped like the other report requests.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacPRRequest
        
        ''' <summary>
        ''' Writes the element Budzet_Report_ObrazacPR; the Name here, not the body class, sets the
        ''' tag.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacPR", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacPRRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacPRRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_ObrazacPR, read from the Budzet_Report_ObrazacPRResponse
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacPRResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacPRResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacPRResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacPRResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_ObrazacPR, carrying an optional data set and an optional
    ''' message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacPRResponseBody
        
        ''' <summary>
        ''' Nothing when the reply carried no data set element; check before use.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_ObrazacPRResult As System.Data.DataSet
        
        ''' <summary>
        ''' Written after the data set; omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Budzet_Report_ObrazacPRResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_ObrazacPRResult = Budzet_Report_ObrazacPRResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_ObrazacNT, unwrapped with a single body part.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacNTRequest
        
        ''' <summary>
        ''' Element name Budzet_Report_ObrazacNT, in the shared namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacNT", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacNTRequestBody
        
        ''' <summary>
        ''' Leaves Body Nothing until a caller sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacNTRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_ObrazacNT; Body comes from the element named
    ''' Budzet_Report_ObrazacNTResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacNTResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacNTResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacNTResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacNTResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_ObrazacNT: a DataSet at position 0 followed by sMessage.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacNTResponseBody
        
        ''' <summary>
        ''' Omitted when Nothing; after reading, Nothing means no data set arrived.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_ObrazacNTResult As System.Data.DataSet
        
        ''' <summary>
        ''' May be set while the data set is Nothing, or the other way round; read both.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Data set and message are stored in wire order, the DataSet by reference.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_ObrazacNTResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_ObrazacNTResult = Budzet_Report_ObrazacNTResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_ObrazacKIF, with the same unwrapped layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacKIFRequest
        
        ''' <summary>
        ''' Writes the element Budzet_Report_ObrazacKIF at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacKIF", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFRequestBody
        
        ''' <summary>
        ''' Body is Nothing here.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_ObrazacKIF, read from Budzet_Report_ObrazacKIFResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacKIFResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacKIFResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_ObrazacKIF: a data set and a message, each optional.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacKIFResponseBody
        
        ''' <summary>
        ''' Element named Budzet_Report_ObrazacKIFResult after the field; written through the
        ''' DataSet's own XML support and skipped when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_ObrazacKIFResult As System.Data.DataSet
        
        ''' <summary>
        ''' Position 1; Nothing both when not sent and when not received.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments follow the field Order: data set, then message.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_ObrazacKIFResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_ObrazacKIFResult = Budzet_Report_ObrazacKIFResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_ObrazacGIB, unwrapped like the rest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacGIBRequest
        
        ''' <summary>
        ''' Element name Budzet_Report_ObrazacGIB at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacGIB", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBRequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBRequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_ObrazacGIB, matched against the element
    ''' Budzet_Report_ObrazacGIBResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacGIBResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacGIBResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_ObrazacGIB, with the two-field layout used by every report
    ''' reply here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacGIBResponseBody
        
        ''' <summary>
        ''' A reply without this element leaves the field Nothing; check before reading its tables.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_ObrazacGIBResult As System.Data.DataSet
        
        ''' <summary>
        ''' Left out when Nothing; set independently of the data set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Budzet_Report_ObrazacGIBResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_ObrazacGIBResult = Budzet_Report_ObrazacGIBResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_ObrazacA, unwrapped with one body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacARequest
        
        ''' <summary>
        ''' Writes the element Budzet_Report_ObrazacA in the shared namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacA", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacARequestBody
        
        ''' <summary>
        ''' Body is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacARequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_ObrazacA; Body is read from Budzet_Report_ObrazacAResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_ObrazacAResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_ObrazacAResponse", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_ObrazacAResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_ObrazacAResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_ObrazacA: data set first, message second.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_ObrazacAResponseBody
        
        ''' <summary>
        ''' Skipped when Nothing because EmitDefaultValue is false; Nothing after reading if the
        ''' reply omitted it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_ObrazacAResult As System.Data.DataSet
        
        ''' <summary>
        ''' The message element follows the data set; either may be absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Data set and message are stored in wire order.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_ObrazacAResult As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_ObrazacAResult = Budzet_Report_ObrazacAResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac13, with the same unwrapped single-member form.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac13Request
        
        ''' <summary>
        ''' Element name Budzet_Report_Obrazac13 at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac13", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac13RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed body reference.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac13RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac13, read from the element
    ''' Budzet_Report_Obrazac13Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac13Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac13Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac13ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac13ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac13: an optional DataSet at position 0 and an optional
    ''' message at position 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac13ResponseBody
        
        ''' <summary>
        ''' The DataSet handles its own XML; a Nothing value writes no element and a missing element
        ''' reads back as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac13Result As System.Data.DataSet
        
        ''' <summary>
        ''' Check this separately, since a reply may hold text without data.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Budzet_Report_Obrazac13Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac13Result = Budzet_Report_Obrazac13Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac14, unwrapped like the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac14Request
        
        ''' <summary>
        ''' Writes the element Budzet_Report_Obrazac14.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac14", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac14RequestBody
        
        ''' <summary>
        ''' Body stays Nothing until set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac14RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac14, filled from Budzet_Report_Obrazac14Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac14Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac14Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac14ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac14ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac14, with data set and message in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac14ResponseBody
        
        ''' <summary>
        ''' Nothing when the reply has no data set element; guard before use.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac14Result As System.Data.DataSet
        
        ''' <summary>
        ''' Omitted when Nothing; named after the field.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments match the wire order.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_Obrazac14Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac14Result = Budzet_Report_Obrazac14Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac15, with the same unwrapped single-body layout.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac15Request
        
        ''' <summary>
        ''' Element name Budzet_Report_Obrazac15 at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac15", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac15RequestBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the body by reference.
        ''' </summary>
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac15RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac15, read from Budzet_Report_Obrazac15Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac15Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac15Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac15ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac15ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac15: a data set and a message, both optional.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac15ResponseBody
        
        ''' <summary>
        ''' Written through the DataSet's own XML support; absent when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac15Result As System.Data.DataSet
        
        ''' <summary>
        ''' Follows the data set at Order 1; independent of it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' Both fields start as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Budzet_Report_Obrazac15Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac15Result = Budzet_Report_Obrazac15Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for Budzet_Report_Obrazac16, the last report request in this file, built
    ''' like the others.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac16Request
        
        ''' <summary>
        ''' Writes the element Budzet_Report_Obrazac16 in the shared namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac16", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac16RequestBody
        
        ''' <summary>
        ''' Body is Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac16RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message for Budzet_Report_Obrazac16; its element is Budzet_Report_Obrazac16Response.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class Budzet_Report_Obrazac16Response
        
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Budzet_Report_Obrazac16Response", [Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public Body As LineWin.CloudBudzet.Budzet_Report_Obrazac16ResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As LineWin.CloudBudzet.Budzet_Report_Obrazac16ResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply content for Budzet_Report_Obrazac16: data set at position 0, message at position 1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class Budzet_Report_Obrazac16ResponseBody
        
        ''' <summary>
        ''' A missing element leaves this Nothing; check before reading tables.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Budzet_Report_Obrazac16Result As System.Data.DataSet
        
        ''' <summary>
        ''' Left out when Nothing; may be set with or without the data set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the data set reference and the message in wire order.
        ''' </summary>
        Public Sub New(ByVal Budzet_Report_Obrazac16Result As System.Data.DataSet, ByVal sMessage As String)
            MyBase.New
            Me.Budzet_Report_Obrazac16Result = Budzet_Report_Obrazac16Result
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
