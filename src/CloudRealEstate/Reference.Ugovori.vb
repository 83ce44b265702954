' Declares the wrapped SOAP message contracts for a set of service operations, with one request
' class and one response class for each operation, both named after it. Each request carries a
' FirmaID or Firma string, any keys that operation needs, a Jezik string or a DataSet, and a final
' sMessage. Each response carries one result field followed by its own sMessage. The four requests
' that carry a DataSet pair with Integer results, and the rest pair with DataSet results. WCF
' writes the public fields as child elements of the WrapperName element, in the sequence set by
' Order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CloudRealEstate

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PP_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PP_PopulateGridRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor leaves FirmaID, ObjekatID and sMessage as Nothing. The
            ' fields are public, so a request built this way keeps those Nothing values unless
            ' each field is assigned before the message is written.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal sMessage As String)
            ' Parameters follow the fields' Order values (0, 1, 2). A positional call therefore
            ' lines up with the element sequence in the PP_PopulateGrid wrapper.
            MyBase.New
            ' Me is required because each parameter has the same name as its field and hides it
            ' inside this constructor. Writing FirmaID = FirmaID would assign the parameter to
            ' itself and leave the field Nothing.
            Me.FirmaID = FirmaID
            ' ObjekatID is a String here, so this class checks nothing numeric and accepts any
            ' text, including an empty string, as it is given.
            Me.ObjekatID = ObjekatID
            ' The sMessage sent here and the sMessage in PP_PopulateGridResponse are separate
            ' fields. Text the service returns has to be read from the response object; the
            ' request's copy does not change.
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PP_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PP_PopulateGridResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public PP_PopulateGridResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' PP_PopulateGridResult starts as Nothing. Code that reads a response built this way
            ' must check it before using its tables.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal PP_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            ' Arguments come in Order 0 then 1: the result first, then sMessage.
            MyBase.New
            ' Only the DataSet reference is stored, as VB assignment of a reference type does. The
            ' response and whoever passed the DataSet share one object, so changes made through
            ' either are visible to both.
            Me.PP_PopulateGridResult = PP_PopulateGridResult
            ' sMessage is kept beside the result rather than inside the DataSet, so it can still
            ' be read when the result is Nothing.
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PP_LoadFields", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PP_LoadFieldsRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' ID is an Integer, so the parameterless constructor leaves it at 0, not Nothing. An
            ' unset ID and a deliberate 0 produce the same element on the wire.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            ' Parameter order mirrors Order 0, 1, 2 (FirmaID, ID, sMessage). Changing only the
            ' Order attributes changes the XML element sequence. Changing only the parameters
            ' changes which argument lands in which field.
            MyBase.New
            Me.FirmaID = FirmaID
            ' With Option Strict Off, a Long argument is narrowed here at run time. For example,
            ' 3000000000 exceeds the Integer maximum of 2147483647 and throws OverflowException
            ' before this line runs.
            Me.ID = ID
            ' This sMessage is the last element, Order 2, inside the PP_LoadFields wrapper.
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PP_LoadFieldsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PP_LoadFieldsResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public PP_LoadFieldsResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' PP_LoadFieldsResult defaults to Nothing, and sMessage also stays Nothing until it is
            ' assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal PP_LoadFieldsResult As System.Data.DataSet, ByVal sMessage As String)
            ' Same two-field layout as the other DataSet-returning responses: the result at Order
            ' 0 and sMessage at Order 1.
            MyBase.New
            ' The field name becomes the element name, because the attribute gives no Name.
            ' Renaming this field changes the XML the response expects.
            Me.PP_LoadFieldsResult = PP_LoadFieldsResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PP_Snimi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PP_SnimiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DS As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' isNew is a Boolean and defaults to False, so a PP_SnimiRequest built without
            ' arguments is sent with isNew False. Firma and DS stay Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            ' Four arguments, matching Order 0 to 3: Firma, DS, isNew, sMessage. Because element
            ' names follow field names, this request's first element is Firma, not FirmaID as in
            ' the read requests.
            MyBase.New
            Me.Firma = Firma
            ' DS is held by reference and is not serialized at this point. Its tables and rows are
            ' written out only when the message itself is written, so changes made to DS before
            ' sending are included.
            Me.DS = DS
            ' isNew travels as a plain Boolean element. This class gives it no meaning and does
            ' not check it against the content of DS.
            Me.isNew = isNew
            ' sMessage is the last element at Order 3, after the DataSet.
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="PP_SnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class PP_SnimiResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public PP_SnimiResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' PP_SnimiResult is an Integer and starts at 0, so a response built without arguments
            ' reads as 0 rather than as missing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal PP_SnimiResult As Integer, ByVal sMessage As String)
            ' The Integer result comes first at Order 0, and sMessage follows at Order 1.
            MyBase.New
            ' This stores the value itself, since Integer is a value type. Unlike the DataSet
            ' results, later changes elsewhere do not affect it.
            Me.PP_SnimiResult = PP_SnimiResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VrstaIzvedbe_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class VrstaIzvedbe_PopulateGridRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' This request has only FirmaID and sMessage; no key or Jezik is sent. Both stay
            ' Nothing here.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal sMessage As String)
            ' The two arguments map to Order 0 and 1 in the VrstaIzvedbe_PopulateGrid wrapper.
            MyBase.New
            ' FirmaID is the only input value besides sMessage, so it alone decides what the
            ' request asks for.
            Me.FirmaID = FirmaID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VrstaIzvedbe_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class VrstaIzvedbe_PopulateGridResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public VrstaIzvedbe_PopulateGridResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' VrstaIzvedbe_PopulateGridResult and sMessage both begin as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal VrstaIzvedbe_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            ' Arguments follow Order: the DataSet result, then sMessage.
            MyBase.New
            ' Stores the caller's DataSet reference without copying it.
            Me.VrstaIzvedbe_PopulateGridResult = VrstaIzvedbe_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VrstaDjelatnosti_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class VrstaDjelatnosti_PopulateGridRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Has the same two-field shape as VrstaIzvedbe_PopulateGridRequest, but is written
            ' under the VrstaDjelatnosti_PopulateGrid wrapper, so the two requests are told apart
            ' only by their wrapper element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal sMessage As String)
            ' FirmaID is at Order 0 and sMessage at Order 1.
            MyBase.New
            Me.FirmaID = FirmaID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="VrstaDjelatnosti_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class VrstaDjelatnosti_PopulateGridResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public VrstaDjelatnosti_PopulateGridResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' The result stays Nothing until it is assigned or filled from a received message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal VrstaDjelatnosti_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            ' The result is taken first and sMessage second, matching the Order values.
            MyBase.New
            ' The DataSet reference is shared with the caller; nothing is cloned here.
            Me.VrstaDjelatnosti_PopulateGridResult = VrstaDjelatnosti_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGrid", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_PopulateGridRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public ObjekatID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' FirmaID, ObjekatID, Jezik and sMessage all start as Nothing. Jezik is the field this
            ' request adds over PP_PopulateGridRequest.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String, ByVal sMessage As String)
            ' Four parameters in Order 0 to 3. Jezik sits between ObjekatID and sMessage, so a
            ' positional call that swaps the two middle strings compiles but sends them in the
            ' wrong elements.
            MyBase.New
            Me.FirmaID = FirmaID
            ' ObjekatID is a String, as in PP_PopulateGridRequest, while the other Ugovori
            ' requests use Integer keys.
            Me.ObjekatID = ObjekatID
            ' Jezik is passed through as given; this class does not check its length or format.
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGridResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_PopulateGridResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_PopulateGridResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_PopulateGridResult starts as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_PopulateGridResult As System.Data.DataSet, ByVal sMessage As String)
            ' Result at Order 0, sMessage at Order 1.
            MyBase.New
            ' Only the DataSet reference is kept, so the caller and this response share the same
            ' object.
            Me.Ugovori_PopulateGridResult = Ugovori_PopulateGridResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGrid_Prostori", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_PopulateGrid_ProstoriRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UgovorID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' UgovorID defaults to 0 and the three strings default to Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByVal sMessage As String)
            ' Parameter order FirmaID, UgovorID, Jezik, sMessage matches Order 0 to 3.
            MyBase.New
            Me.FirmaID = FirmaID
            ' UgovorID is an Integer, so a String argument is converted at run time under Option
            ' Strict Off. For example, "12" becomes 12, and "abc" throws InvalidCastException.
            Me.UgovorID = UgovorID
            ' Jezik follows the key at Order 2, which is the same position it has in
            ' Ugovori_PopulateGridRequest.
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGrid_ProstoriResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_PopulateGrid_ProstoriResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_PopulateGrid_ProstoriResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_PopulateGrid_ProstoriResult begins as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_PopulateGrid_ProstoriResult As System.Data.DataSet, ByVal sMessage As String)
            ' Arguments are the DataSet result and then sMessage, in Order 0 and 1.
            MyBase.New
            ' The result is held by reference.
            Me.Ugovori_PopulateGrid_ProstoriResult = Ugovori_PopulateGrid_ProstoriResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGrid_Ostale", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_PopulateGrid_OstaleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UgovorID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Has the same field layout as Ugovori_PopulateGrid_ProstoriRequest. Only the wrapper
            ' name Ugovori_PopulateGrid_Ostale distinguishes the two on the wire.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByVal sMessage As String)
            ' FirmaID, UgovorID, Jezik and sMessage map to Order 0 to 3.
            MyBase.New
            Me.FirmaID = FirmaID
            ' UgovorID is an Integer and is limited to the range -2147483648 to 2147483647.
            Me.UgovorID = UgovorID
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_PopulateGrid_OstaleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_PopulateGrid_OstaleResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_PopulateGrid_OstaleResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_PopulateGrid_OstaleResult starts as Nothing, as does sMessage.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_PopulateGrid_OstaleResult As System.Data.DataSet, ByVal sMessage As String)
            ' Result first, then sMessage, following Order.
            MyBase.New
            ' Keeps the DataSet reference that was passed in.
            Me.Ugovori_PopulateGrid_OstaleResult = Ugovori_PopulateGrid_OstaleResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Load", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_LoadRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UgovorID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' UgovorID starts at 0 and the string fields start as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByVal sMessage As String)
            ' The field layout is FirmaID, UgovorID, Jezik, sMessage, the same as the two
            ' Ugovori_PopulateGrid_* requests, under the Ugovori_Load wrapper.
            MyBase.New
            Me.FirmaID = FirmaID
            ' The Integer key is stored by value, so a later change to the argument variable does
            ' not reach the request.
            Me.UgovorID = UgovorID
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_LoadResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_LoadResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_LoadResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_LoadResult starts as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_LoadResult As System.Data.DataSet, ByVal sMessage As String)
            ' The DataSet result is at Order 0 and sMessage at Order 1.
            MyBase.New
            ' Stores the reference only; the DataSet is not copied.
            Me.Ugovori_LoadResult = Ugovori_LoadResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Load_Prostori", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Load_ProstoriRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public UPP_ID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' UPP_ID defaults to 0. Unlike the neighbouring Ugovori requests, this one carries no
            ' Jezik.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal UPP_ID As Integer, ByVal sMessage As String)
            ' Three parameters map to Order 0 to 2: FirmaID, UPP_ID, sMessage.
            MyBase.New
            Me.FirmaID = FirmaID
            ' UPP_ID is the only key sent, and it is an Integer. Narrowing from a wider type
            ' throws OverflowException when the value is out of range.
            Me.UPP_ID = UPP_ID
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Load_ProstoriResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Load_ProstoriResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_Load_ProstoriResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_Load_ProstoriResult begins as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_Load_ProstoriResult As System.Data.DataSet, ByVal sMessage As String)
            ' The result is taken before sMessage, matching Order 0 and 1.
            MyBase.New
            ' The DataSet is shared by reference.
            Me.Ugovori_Load_ProstoriResult = Ugovori_Load_ProstoriResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Load_Ostale", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Load_OstaleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OU_ID As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' OU_ID defaults to 0 and the strings default to Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal OU_ID As Integer, ByVal Jezik As String, ByVal sMessage As String)
            ' Order 0 to 3 holds FirmaID, OU_ID, Jezik, sMessage. Here Jezik returns after being
            ' absent from Ugovori_Load_ProstoriRequest.
            MyBase.New
            Me.FirmaID = FirmaID
            ' OU_ID is an Integer key. The element name OU_ID comes straight from the field name.
            Me.OU_ID = OU_ID
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Load_OstaleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Load_OstaleResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_Load_OstaleResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_Load_OstaleResult starts as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_Load_OstaleResult As System.Data.DataSet, ByVal sMessage As String)
            ' The result is at Order 0 and sMessage at Order 1.
            MyBase.New
            ' Holds the caller's DataSet reference.
            Me.Ugovori_Load_OstaleResult = Ugovori_Load_OstaleResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_SnimiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DS As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Firma and DS start as Nothing and isNew starts as False, the same defaults as
            ' PP_SnimiRequest.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            ' Firma, DS, isNew and sMessage in Order 0 to 3. This is the same layout as the other
            ' three DataSet-carrying requests; only the Ugovori_Snimi wrapper name separates them.
            MyBase.New
            Me.Firma = Firma
            ' DS is written when the message is sent. A DataSet that is Nothing at that point
            ' means no DataSet content goes out.
            Me.DS = DS
            ' isNew is stored as given; nothing here ties it to the rows in DS.
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_SnimiResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_SnimiResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_SnimiResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_SnimiResult starts at 0, so a 0 read from an unfilled response looks like a
            ' real result.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_SnimiResult As Integer, ByVal sMessage As String)
            ' The Integer result is at Order 0 and sMessage at Order 1.
            MyBase.New
            ' The value is copied into the field, since Integer is a value type.
            Me.Ugovori_SnimiResult = Ugovori_SnimiResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_Poslovni", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Snimi_PoslovniRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DS As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Firma, DS and sMessage start as Nothing and isNew as False.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            ' The parameters map to Order 0 to 3 under the Ugovori_Snimi_Poslovni wrapper.
            MyBase.New
            Me.Firma = Firma
            ' Only the DataSet reference is stored; its content is read when the message is
            ' written.
            Me.DS = DS
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_PoslovniResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Snimi_PoslovniResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_Snimi_PoslovniResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_Snimi_PoslovniResult defaults to 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_Snimi_PoslovniResult As Integer, ByVal sMessage As String)
            ' Result first, then sMessage.
            MyBase.New
            ' The Integer result is stored by value.
            Me.Ugovori_Snimi_PoslovniResult = Ugovori_Snimi_PoslovniResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_Ostale", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Snimi_OstaleRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Firma As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public DS As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Boolean
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Has the same defaults as the other DataSet-carrying requests: Nothing for Firma, DS
            ' and sMessage, and False for isNew.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            ' Order 0 to 3: Firma, DS, isNew, sMessage, under the Ugovori_Snimi_Ostale wrapper.
            MyBase.New
            Me.Firma = Firma
            ' DS is held by reference, so edits to the same DataSet made before sending are
            ' included in the message.
            Me.DS = DS
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Ugovori_Snimi_OstaleResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Ugovori_Snimi_OstaleResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Ugovori_Snimi_OstaleResult As Integer
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Ugovori_Snimi_OstaleResult starts at 0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Ugovori_Snimi_OstaleResult As Integer, ByVal sMessage As String)
            ' The Integer result is at Order 0 and sMessage at Order 1.
            MyBase.New
            ' Copies the Integer value into the field.
            Me.Ugovori_Snimi_OstaleResult = Ugovori_Snimi_OstaleResult
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Statistika_Kup", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Statistika_KupRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Jezik As String
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' FirmaID, Jezik and sMessage all start as Nothing. This request carries no key or
            ' DataSet.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String)
            ' Three parameters map to Order 0 to 2: FirmaID, Jezik, sMessage. Both strings before
            ' sMessage share a type, so swapping them in a positional call still compiles.
            MyBase.New
            Me.FirmaID = FirmaID
            ' Jezik is passed through as given, with no check in this class.
            Me.Jezik = Jezik
            Me.sMessage = sMessage
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Statistika_KupResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Partial Public Class Statistika_KupResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public Statistika_KupResult As System.Data.DataSet
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public sMessage As String
        
        '''<remarks/>
        Public Sub New()
            ' Statistika_KupResult begins as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal Statistika_KupResult As System.Data.DataSet, ByVal sMessage As String)
            ' The DataSet result is at Order 0 and sMessage at Order 1, the same shape as every
            ' other DataSet-returning response here.
            MyBase.New
            ' Stores the DataSet reference without cloning it.
            Me.Statistika_KupResult = Statistika_KupResult
            ' sMessage is the final body member of the Statistika_KupResponse wrapper.
            Me.sMessage = sMessage
        End Sub
    End Class
End Namespace
