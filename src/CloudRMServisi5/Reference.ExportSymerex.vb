' Defines the message shapes for a SOAP service that exports one kind of data per operation:
' customers, delivery places, distributor warehouses, materials, stock, turnover and a two-date
' turnover variant. Each operation has a request class that the caller fills and sends, and a
' response class that holds what the service returns. Every request starts with FirmaID at Order 0
' and ends with FileName, isNew and sMessage. The stock and turnover requests insert one or two
' dates after FirmaID. Every response carries the exported bytes at Order 0, then FileName and
' sMessage, so a caller reads returned values from the response object and not from the request it
' sent.
Namespace CloudRMServisi5
    
    ''' <summary>
    ''' Message layout for the Export_Symerex_Customers call. Because IsWrapped is true, the four
    ''' body members travel inside one element named by WrapperName in the tempuri.org namespace.
    ''' The class name can change freely, but WrapperName, each member's Namespace and each Order
    ''' must stay exactly as the service expects. Regenerating the service reference replaces this
    ''' file, so hand edits made here do not last.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Customers", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_CustomersRequest
        
        ''' <summary>
        ''' Order 0 makes FirmaID the first child element inside the wrapper. Each member also
        ''' carries its own Namespace, so a member without it would not be matched to the element
        ''' the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' In this request FileName sits at Order 1 because no date comes before it. Compare the
        ''' stock and turnover requests, where a date takes Order 1 and pushes FileName later.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        ''' <summary>
        ''' isNew is a Short value type, so it can never be Nothing. A request built with the
        ''' parameterless constructor sends 0 here unless the field is set before the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Short
        
        ''' <summary>
        ''' sMessage is the last element of the request. The reply carries a separate sMessage, and
        ''' whatever the service writes there is found only on the response object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty instance and then fill
        ''' the public fields from the incoming XML.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the same sequence as the Order values 0 to 3. New
        ''' Export_Symerex_CustomersRequest(a, b, 1, c) therefore fills FirmaID, FileName, isNew and
        ''' sMessage in that order.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal FileName As String, ByVal isNew As Short, ByVal sMessage As String)
            MyBase.New
            ' Each parameter has the same name as the field it fills. Without Me., the line would
            ' assign the parameter to itself and leave the field at its default.
            Me.FirmaID = FirmaID
            Me.FileName = FileName
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply layout for Export_Symerex_Customers. WrapperName has to match the reply element the
    ''' service writes, or the body members are not picked up.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_CustomersResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_CustomersResponse
        
        ''' <summary>
        ''' The byte array travels as base64 text inside the reply element and arrives here as raw
        ''' bytes. If the element is absent, the field stays Nothing rather than becoming an empty
        ''' array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Export_Symerex_CustomersResult() As Byte
        
        ''' <summary>
        ''' This FileName belongs to the reply. It is read independently of the FileName that was
        ''' sent in the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        ''' <summary>
        ''' Reply text from the service, placed after the file bytes and FileName by Order 2.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameters follow the Order sequence of the reply: bytes, then FileName, then
        ''' sMessage.
        ''' </summary>
        Public Sub New(ByVal Export_Symerex_CustomersResult() As Byte, ByVal FileName As String, ByVal sMessage As String)
            MyBase.New
            ' Only the array reference is stored, not a copy. Later changes to the caller's array
            ' are therefore visible through this field.
            Me.Export_Symerex_CustomersResult = Export_Symerex_CustomersResult
            Me.FileName = FileName
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same member layout and Orders as the customers request, under the
    ''' Export_Symerex_Delivery_Places wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Delivery_Places", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_Delivery_PlacesRequest
        
        ''' <summary>
        ''' FirmaID is again at Order 0, as in every request in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        ''' <summary>
        ''' isNew defaults to 0 when this request is built with the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order matches the customers request. A call written for one of the two
        ''' classes can be switched to the other by changing only the class name.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal FileName As String, ByVal isNew As Short, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.FileName = FileName
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Export_Symerex_Delivery_Places. It has the same three members and Orders as the
    ''' customers response, with the file bytes in Export_Symerex_Delivery_PlacesResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Delivery_PlacesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_Delivery_PlacesResponse
        
        ''' <summary>
        ''' The base64 element is decoded into this array. Nothing here checks its length, so an
        ''' empty export and a missing element must both be handled by the caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Export_Symerex_Delivery_PlacesResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Export_Symerex_Delivery_PlacesResult() As Byte, ByVal FileName As String, ByVal sMessage As String)
            MyBase.New
            ' Stores the caller's array reference directly, as in the other response constructors.
            Me.Export_Symerex_Delivery_PlacesResult = Export_Symerex_Delivery_PlacesResult
            Me.FileName = FileName
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same member layout and Orders as the customers request, under the
    ''' Export_Symerex_Distributor_Warehouses wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Distributor_Warehouses", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_Distributor_WarehousesRequest
        
        ''' <summary>
        ''' Same FirmaID at Order 0 as the other requests. Only the wrapper name tells this
        ''' operation apart on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        ''' <summary>
        ''' isNew is a Short here as well, with 0 as its default value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order is FirmaID, FileName, isNew, sMessage, matching Orders 0 to 3.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal FileName As String, ByVal isNew As Short, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.FileName = FileName
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same reply layout as the customers response, with the file bytes in
    ''' Export_Symerex_Distributor_WarehousesResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Distributor_WarehousesResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_Distributor_WarehousesResponse
        
        ''' <summary>
        ''' The exported warehouse data arrives as base64 text and is decoded into this byte array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Export_Symerex_Distributor_WarehousesResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Export_Symerex_Distributor_WarehousesResult() As Byte, ByVal FileName As String, ByVal sMessage As String)
            MyBase.New
            ' The field receives the same array instance the caller passed in.
            Me.Export_Symerex_Distributor_WarehousesResult = Export_Symerex_Distributor_WarehousesResult
            Me.FileName = FileName
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same member layout and Orders as the customers request, under the Export_Symerex_Materials
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Materials", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_MaterialsRequest
        
        ''' <summary>
        ''' Materials request with FirmaID first, like every request in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        ''' <summary>
        ''' isNew defaults to 0 if the request is built with the parameterless constructor.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public isNew As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The arguments are assigned in the same sequence as the Order values of the fields.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal FileName As String, ByVal isNew As Short, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.FileName = FileName
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same reply layout as the customers response, with the file bytes in
    ''' Export_Symerex_MaterialsResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_MaterialsResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_MaterialsResponse
        
        ''' <summary>
        ''' Holds the decoded materials export. It is Nothing if the reply had no such element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Export_Symerex_MaterialsResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Export_Symerex_MaterialsResult() As Byte, ByVal FileName As String, ByVal sMessage As String)
            MyBase.New
            ' Keeps the passed array reference rather than a copy.
            Me.Export_Symerex_MaterialsResult = Export_Symerex_MaterialsResult
            Me.FileName = FileName
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for Export_Symerex_Stock. Datum takes Order 1, which shifts FileName to 2, isNew to
    ''' 3 and sMessage to 4. A customers-style request therefore cannot stand in for this one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Stock", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_StockRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' Datum is a Date value type and cannot be Nothing. A request made with the parameterless
        ''' constructor sends the default Date value unless Datum is set first.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Datum As Date
        
        ''' <summary>
        ''' FileName is at Order 2 here, one place later than in the requests that carry no date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public isNew As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Datum is the second parameter, so argument order is FirmaID, Datum, FileName, isNew,
        ''' sMessage. This matches Orders 0 to 4.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Datum As Date, ByVal FileName As String, ByVal isNew As Short, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            ' Me. separates the field from the parameter of the same name. Without it the Date
            ' field would keep its default value.
            Me.Datum = Datum
            Me.FileName = FileName
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for Export_Symerex_Stock. It has the same member layout as the customers response,
    ''' with the file bytes in Export_Symerex_StockResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_StockResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_StockResponse
        
        ''' <summary>
        ''' The stock export arrives as base64 text and is decoded into this array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Export_Symerex_StockResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Export_Symerex_StockResult() As Byte, ByVal FileName As String, ByVal sMessage As String)
            MyBase.New
            ' Stores the caller's array reference directly.
            Me.Export_Symerex_StockResult = Export_Symerex_StockResult
            Me.FileName = FileName
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same member layout and Orders as the stock request, with Datum at Order 1, under the
    ''' Export_Symerex_Turnover wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Turnover", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_TurnoverRequest
        
        ''' <summary>
        ''' FirmaID first, then Datum, as in the stock request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' A single Date sent as given. No range or value is checked before sending.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public Datum As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public isNew As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Argument order is FirmaID, Datum, FileName, isNew, sMessage. This is the same as the
        ''' stock request constructor.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal Datum As Date, ByVal FileName As String, ByVal isNew As Short, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            Me.Datum = Datum
            Me.FileName = FileName
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same reply layout as the customers response, with the file bytes in
    ''' Export_Symerex_TurnoverResult.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_TurnoverResponse", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_TurnoverResponse
        
        ''' <summary>
        ''' The decoded turnover export. It stays Nothing when the element is missing from the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Export_Symerex_TurnoverResult() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Export_Symerex_TurnoverResult() As Byte, ByVal FileName As String, ByVal sMessage As String)
            MyBase.New
            ' Keeps the passed array reference, so the caller and this object share one array.
            Me.Export_Symerex_TurnoverResult = Export_Symerex_TurnoverResult
            Me.FileName = FileName
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' This request carries two dates: OdDatum at Order 1 and DoDatum at Order 2. FileName
    ''' therefore moves to Order 3, isNew to 4 and sMessage to 5. Its wrapper is
    ''' Export_Symerex_Turnover2, a different operation from Export_Symerex_Turnover.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Turnover2", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_Turnover2Request
        
        ''' <summary>
        ''' FirmaID stays at Order 0 even though this request carries two dates.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0)>  _
        Public FirmaID As String
        
        ''' <summary>
        ''' OdDatum and DoDatum are sent exactly as set. Nothing here requires OdDatum to be earlier
        ''' than DoDatum, and both default to the default Date value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public OdDatum As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public DoDatum As Date
        
        ''' <summary>
        ''' FileName sits at Order 3 here, compared with 2 in the one-date requests and 1 in the
        ''' requests without a date.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=3)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=4)>  _
        Public isNew As Short
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=5)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The six parameters follow Orders 0 to 5: FirmaID, OdDatum, DoDatum, FileName, isNew,
        ''' sMessage. Swapping the two date arguments compiles without error, because both are Date,
        ''' so only the argument order keeps them apart.
        ''' </summary>
        Public Sub New(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal FileName As String, ByVal isNew As Short, ByVal sMessage As String)
            MyBase.New
            Me.FirmaID = FirmaID
            ' Both date fields need Me., because each shares its name with a parameter.
            Me.OdDatum = OdDatum
            Me.DoDatum = DoDatum
            Me.FileName = FileName
            Me.isNew = isNew
            Me.sMessage = sMessage
        End Sub
    End Class
    
    ''' <summary>
    ''' Same reply layout as the customers response, with the file bytes in
    ''' Export_Symerex_Turnover2Result and the usual FileName and sMessage after it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Export_Symerex_Turnover2Response", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class Export_Symerex_Turnover2Response
        
        ''' <summary>
        ''' The base64 reply element for Export_Symerex_Turnover2 is decoded into this array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")>  _
        Public Export_Symerex_Turnover2Result() As Byte
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=1)>  _
        Public FileName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://tempuri.org/", Order:=2)>  _
        Public sMessage As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Export_Symerex_Turnover2Result() As Byte, ByVal FileName As String, ByVal sMessage As String)
            MyBase.New
            ' The array is stored by reference, the same as in every response constructor in this
            ' namespace.
            Me.Export_Symerex_Turnover2Result = Export_Symerex_Turnover2Result
            Me.FileName = FileName
            Me.sMessage = sMessage
        End Sub
    End Class
    
End Namespace
