' Client proxy for a SOAP product-stock web service. CTProductsInStock sends four wrapped
' document/literal operations over HTTP through SoapHttpClientProtocol, and XmlSerializer turns
' each reply into an array of ProductGroup or CTPRODUCT objects. Each operation has a blocking
' method and a pair of Async overloads. The Async overload binds a per-operation
' SendOrPostCallback on first use, and InvokeAsync posts the completion to that callback. The
' callback wraps the outcome in the matching CompletedEventArgs and raises the matching event,
' whose Result rethrows any failure before casting. The shadowing Url and UseDefaultCredentials
' properties share one flag that decides whether leaving a local endpoint switches default
' credentials off.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CTServisB2B
    
    ''' <summary>
    ''' The binding attributes tie this class to the CTProductsInStockSoap binding, so every
    ''' request's SOAP action and wrapper elements are built from the service namespace given there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CTProductsInStockSoap", [Namespace]:="http://www.ct4partners.ba/B2B")>  _
    Public Class CTProductsInStock
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each asynchronous operation has its own callback field like this one. It stays Nothing
        ''' until that operation's Async overload first runs, and the same delegate is then reused
        ''' for every later call.
        ''' </summary>
        Private GetCTProductGroupsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCTProductGroups_WithAttributesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCTProductsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCTProducts_WithAttributesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' While False, the Url setter may clear UseDefaultCredentials when the endpoint moves away
        ''' from the local machine. It becomes True once the caller assigns UseDefaultCredentials,
        ''' or when the configured endpoint is not local, and after that credentials are never
        ''' changed implicitly.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings. Assigning through Me.Url runs the
            ' shadowing setter below rather than the base property.
            Me.Url = My.MySettings.Default.LineWin_CTServisB2B_CTProductsInStock
            ' Only a localhost endpoint on port 1024 or above counts as local. That case gets
            ' default credentials with the flag left False, so a later move to a remote URL can
            ' undo it.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowing property, which sets the flag to
                ' True. The next line must follow it to put the flag back to False, marking the
                ' credential choice as implicit.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint marks the credential choice as settled, so later Url
                ' changes leave UseDefaultCredentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also retract default credentials
        ''' that the constructor turned on implicitly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three tests must hold: the old URL is local, the caller never set
                ' credentials, and the new URL is not local. For example, going from localhost on
                ' port 8080 to a remote host clears default credentials. If the caller had
                ' assigned UseDefaultCredentials first, the flag would be True and nothing would
                ' change.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing the base property directly keeps the flag False. Going through the
                    ' shadowing setter would mark this automatic change as the caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new URL is stored only after the check, because the check has to read the
                ' old URL from MyBase.Url. A malformed value makes the Uri parse in the check
                ' throw before anything is stored.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment by the caller, even one repeating the current value, sets the flag. That
        ''' stops the Url setter from overriding the caller's choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value goes straight to the base so the flag update on the next line is the
                ' only extra effect.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetCTProductGroupsCompleted As GetCTProductGroupsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCTProductGroups_WithAttributesCompleted As GetCTProductGroups_WithAttributesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCTProductsCompleted As GetCTProductsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCTProducts_WithAttributesCompleted As GetCTProducts_WithAttributesCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ct4partners.ba/B2B/GetCTProductGroups", RequestNamespace:="http://www.ct4partners.ba/B2B", ResponseNamespace:="http://www.ct4partners.ba/B2B", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCTProductGroups(ByVal username As String, ByVal password As String) As ProductGroup()
            ' Invoke pairs the array values with this method's parameters by position and sends
            ' them inside a wrapper element named after the operation. results(0) holds the
            ' deserialized return value, and the cast passes Nothing through unchanged.
            Dim results() As Object = Me.Invoke("GetCTProductGroups", New Object() {username, password})
            Return CType(results(0),ProductGroup())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCTProductGroupsAsync(ByVal username As String, ByVal password As String)
            ' Convenience overload that starts the same call with no userState.
            Me.GetCTProductGroupsAsync(username, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCTProductGroupsAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            ' The callback delegate is created once and cached in its field, so repeated calls do
            ' not allocate a new one.
            If (Me.GetCTProductGroupsOperationCompleted Is Nothing) Then
                Me.GetCTProductGroupsOperationCompleted = AddressOf Me.OnGetCTProductGroupsOperationCompleted
            End If
            ' InvokeAsync returns at once. The userState given here comes back in the completion
            ' event and is the key that CancelAsync uses to find this call.
            Me.InvokeAsync("GetCTProductGroups", New Object() {username, password}, Me.GetCTProductGroupsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync posts completion here with an InvokeCompletedEventArgs. With no handler
        ''' attached, the outcome, including any error, is dropped without notice.
        ''' </summary>
        Private Sub OnGetCTProductGroupsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCTProductGroupsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed to the event args. Result reads and casts it
                ' only after checking for an error or cancellation.
                RaiseEvent GetCTProductGroupsCompleted(Me, New GetCTProductGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ct4partners.ba/B2B/GetCTProductGroups_WithAttributes", RequestNamespace:="http://www.ct4partners.ba/B2B", ResponseNamespace:="http://www.ct4partners.ba/B2B", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCTProductGroups_WithAttributes(ByVal username As String, ByVal password As String) As ProductGroup()
            ' Same call shape as GetCTProductGroups. Only the operation name, and so the SOAP
            ' action, differs.
            Dim results() As Object = Me.Invoke("GetCTProductGroups_WithAttributes", New Object() {username, password})
            Return CType(results(0),ProductGroup())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCTProductGroups_WithAttributesAsync(ByVal username As String, ByVal password As String)
            ' Starts the call with no userState, so the completion event reports Nothing as its
            ' state.
            Me.GetCTProductGroups_WithAttributesAsync(username, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCTProductGroups_WithAttributesAsync(ByVal username As String, ByVal password As String, ByVal userState As Object)
            ' The callback is bound once per proxy instance and then reused for every later call.
            If (Me.GetCTProductGroups_WithAttributesOperationCompleted Is Nothing) Then
                Me.GetCTProductGroups_WithAttributesOperationCompleted = AddressOf Me.OnGetCTProductGroups_WithAttributesOperationCompleted
            End If
            ' Returns before the reply arrives. The result is delivered only through
            ' GetCTProductGroups_WithAttributesCompleted.
            Me.InvokeAsync("GetCTProductGroups_WithAttributes", New Object() {username, password}, Me.GetCTProductGroups_WithAttributesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the call above. It raises the event only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetCTProductGroups_WithAttributesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCTProductGroups_WithAttributesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCTProductGroups_WithAttributesCompleted(Me, New GetCTProductGroups_WithAttributesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ct4partners.ba/B2B/GetCTProducts", RequestNamespace:="http://www.ct4partners.ba/B2B", ResponseNamespace:="http://www.ct4partners.ba/B2B", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCTProducts(ByVal username As String, ByVal password As String, ByVal productGroupCode As String, ByVal manufacturerCode As String, ByVal searchphrase As String) As CTPRODUCT()
            ' The five values must stay in the order of this method's parameter list, because
            ' Invoke matches them to parameters by position.
            Dim results() As Object = Me.Invoke("GetCTProducts", New Object() {username, password, productGroupCode, manufacturerCode, searchphrase})
            Return CType(results(0),CTPRODUCT())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCTProductsAsync(ByVal username As String, ByVal password As String, ByVal productGroupCode As String, ByVal manufacturerCode As String, ByVal searchphrase As String)
            ' Passes Nothing as userState. The five search arguments are forwarded unchanged.
            Me.GetCTProductsAsync(username, password, productGroupCode, manufacturerCode, searchphrase, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCTProductsAsync(ByVal username As String, ByVal password As String, ByVal productGroupCode As String, ByVal manufacturerCode As String, ByVal searchphrase As String, ByVal userState As Object)
            ' Binds this operation's completion callback on first use only.
            If (Me.GetCTProductsOperationCompleted Is Nothing) Then
                Me.GetCTProductsOperationCompleted = AddressOf Me.OnGetCTProductsOperationCompleted
            End If
            ' The argument array mirrors the blocking GetCTProducts call, so both paths send the
            ' same request.
            Me.InvokeAsync("GetCTProducts", New Object() {username, password, productGroupCode, manufacturerCode, searchphrase}, Me.GetCTProductsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unpacks the InvokeCompletedEventArgs into GetCTProductsCompletedEventArgs for event
        ''' subscribers.
        ''' </summary>
        Private Sub OnGetCTProductsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCTProductsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCTProductsCompleted(Me, New GetCTProductsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.ct4partners.ba/B2B/GetCTProducts_WithAttributes", RequestNamespace:="http://www.ct4partners.ba/B2B", ResponseNamespace:="http://www.ct4partners.ba/B2B", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCTProducts_WithAttributes(ByVal username As String, ByVal password As String, ByVal productGroupCode As String, ByVal manufacturerCode As String, ByVal searchphrase As String) As CTPRODUCT()
            ' Same parameters as GetCTProducts, sent under the GetCTProducts_WithAttributes
            ' operation name and SOAP action.
            Dim results() As Object = Me.Invoke("GetCTProducts_WithAttributes", New Object() {username, password, productGroupCode, manufacturerCode, searchphrase})
            Return CType(results(0),CTPRODUCT())
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCTProducts_WithAttributesAsync(ByVal username As String, ByVal password As String, ByVal productGroupCode As String, ByVal manufacturerCode As String, ByVal searchphrase As String)
            ' Delegates to the full overload with no userState.
            Me.GetCTProducts_WithAttributesAsync(username, password, productGroupCode, manufacturerCode, searchphrase, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCTProducts_WithAttributesAsync(ByVal username As String, ByVal password As String, ByVal productGroupCode As String, ByVal manufacturerCode As String, ByVal searchphrase As String, ByVal userState As Object)
            ' Lazily binds this operation's completion callback, which is then kept for later
            ' calls.
            If (Me.GetCTProducts_WithAttributesOperationCompleted Is Nothing) Then
                Me.GetCTProducts_WithAttributesOperationCompleted = AddressOf Me.OnGetCTProducts_WithAttributesOperationCompleted
            End If
            ' Sends the five arguments in the same positional order as the blocking method.
            Me.InvokeAsync("GetCTProducts_WithAttributes", New Object() {username, password, productGroupCode, manufacturerCode, searchphrase}, Me.GetCTProducts_WithAttributesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetCTProducts_WithAttributesCompleted only when someone has subscribed to it.
        ''' </summary>
        Private Sub OnGetCTProducts_WithAttributesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCTProducts_WithAttributesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCTProducts_WithAttributesCompleted(Me, New GetCTProducts_WithAttributesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with the same userState. If its completion
            ' event reports Cancelled, reading Result throws instead of returning data.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides which endpoints count as local for the credential logic. It returns True only
        ''' when the host is the literal name localhost, in any letter case, and the port is 1024 or
        ''' higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL yields False without any attempt at Uri parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Relative or malformed text makes the Uri constructor throw, and that exception
            ' reaches whoever set the URL.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ct4partners.ba/B2B")>  _
    Public Class ProductGroup
        
        ''' <summary>
        ''' XmlSerializer matches these public property names to element names in the service
        ''' namespace, so renaming a property changes which XML element it reads.
        ''' </summary>
        Private codeField As String
        
        Private groupDescriptionField As String
        
        ''' <summary>
        ''' Stays Nothing when the reply carries no attributes element. Callers need to check for
        ''' Nothing before looping over it.
        ''' </summary>
        Private attributesField() As ProductAttribute
        
        '''<remarks/>
        Public Property Code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GroupDescription() As String
            Get
                Return Me.groupDescriptionField
            End Get
            Set
                Me.groupDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Attributes() As ProductAttribute()
            Get
                ' No item name is set for this array, so each entry is read from an element named
                ' after the ProductAttribute type.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ct4partners.ba/B2B")>  _
    Public Class ProductAttribute
        
        ''' <summary>
        ''' Name, value and code are held as plain text from the reply, and no validation is done
        ''' here.
        ''' </summary>
        Private attributeNameField As String
        
        Private attributeValueField As String
        
        Private attributeCodeField As String
        
        '''<remarks/>
        Public Property AttributeName() As String
            Get
                ' Any of these three properties is Nothing when its element is absent from the
                ' reply.
                Return Me.attributeNameField
            End Get
            Set
                Me.attributeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AttributeValue() As String
            Get
                Return Me.attributeValueField
            End Get
            Set
                Me.attributeValueField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AttributeCode() As String
            Get
                Return Me.attributeCodeField
            End Get
            Set
                Me.attributeCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ct4partners.ba/B2B")>  _
    Public Class CTPRODUCT
        
        ''' <summary>
        ''' Every scalar value in this product record, including quantities and prices, is kept as
        ''' text, and no numeric parsing happens in this class.
        ''' </summary>
        Private cODEField As String
        
        Private pRODUCTGROUPCODEField As String
        
        Private nAMEField As String
        
        Private mANUFACTURERField As String
        
        Private mANUFACTURERCODEField As String
        
        Private qTTYINSTOCKField As String
        
        Private tAXField As String
        
        Private pRICEField As String
        
        Private pRICENOTAXField As String
        
        Private rETAILPRICEField As String
        
        Private sHORT_DESCRIPTIONField As String
        
        Private wARRANTYField As String
        
        Private eUR_ExchangeRateField As String
        
        Private bARCODEField As String
        
        Private iMAGE_URLField As String
        
        Private iMAGE_URLSField() As String
        
        Private sPECIALOFFERField As String
        
        Private aTTRIBUTESField() As ProductAttribute
        
        '''<remarks/>
        Public Property CODE() As String
            Get
                ' CODE, like the other properties, maps to an XML element with the same upper-case
                ' name, so the spelling has to match the service exactly.
                Return Me.cODEField
            End Get
            Set
                Me.cODEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PRODUCTGROUPCODE() As String
            Get
                ' Holds the group code as text. It is a separate value from the productGroupCode
                ' argument passed to the search calls.
                Return Me.pRODUCTGROUPCODEField
            End Get
            Set
                Me.pRODUCTGROUPCODEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NAME() As String
            Get
                Return Me.nAMEField
            End Get
            Set
                Me.nAMEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MANUFACTURER() As String
            Get
                Return Me.mANUFACTURERField
            End Get
            Set
                Me.mANUFACTURERField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MANUFACTURERCODE() As String
            Get
                Return Me.mANUFACTURERCODEField
            End Get
            Set
                Me.mANUFACTURERCODEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QTTYINSTOCK() As String
            Get
                ' The stock quantity arrives as text, and callers convert it themselves. A missing
                ' element leaves it Nothing.
                Return Me.qTTYINSTOCKField
            End Get
            Set
                Me.qTTYINSTOCKField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TAX() As String
            Get
                Return Me.tAXField
            End Get
            Set
                Me.tAXField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PRICE() As String
            Get
                ' PRICE, PRICENOTAX, RETAILPRICE and TAX are all strings. Any arithmetic on them
                ' needs an explicit conversion by the caller.
                Return Me.pRICEField
            End Get
            Set
                Me.pRICEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PRICENOTAX() As String
            Get
                Return Me.pRICENOTAXField
            End Get
            Set
                Me.pRICENOTAXField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RETAILPRICE() As String
            Get
                Return Me.rETAILPRICEField
            End Get
            Set
                Me.rETAILPRICEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SHORT_DESCRIPTION() As String
            Get
                Return Me.sHORT_DESCRIPTIONField
            End Get
            Set
                Me.sHORT_DESCRIPTIONField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WARRANTY() As String
            Get
                Return Me.wARRANTYField
            End Get
            Set
                Me.wARRANTYField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EUR_ExchangeRate() As String
            Get
                ' Also kept as text. Nothing in this class applies this value to the price fields.
                Return Me.eUR_ExchangeRateField
            End Get
            Set
                Me.eUR_ExchangeRateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BARCODE() As String
            Get
                Return Me.bARCODEField
            End Get
            Set
                Me.bARCODEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IMAGE_URL() As String
            Get
                ' A single image value, kept separate from the IMAGE_URLS array below.
                Return Me.iMAGE_URLField
            End Get
            Set
                Me.iMAGE_URLField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("URL")>  _
        Public Property IMAGE_URLS() As String()
            Get
                ' Each array entry is read from a URL child element, as the XmlArrayItem attribute
                ' specifies. The array is Nothing when the wrapper element is absent.
                Return Me.iMAGE_URLSField
            End Get
            Set
                Me.iMAGE_URLSField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SPECIALOFFER() As String
            Get
                Return Me.sPECIALOFFERField
            End Get
            Set
                Me.sPECIALOFFERField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("ATTRIBUTE")>  _
        Public Property ATTRIBUTES() As ProductAttribute()
            Get
                ' Entries are read from ATTRIBUTE child elements, unlike ProductGroup.Attributes,
                ' which uses the default item name. ProductAttribute objects are shared by both
                ' shapes.
                Return Me.aTTRIBUTESField
            End Get
            Set
                Me.aTTRIBUTESField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCTProductGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the results array exactly as InvokeCompletedEventArgs supplied it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the proxy's completion handler, creates
        ''' these args. The error, cancellation flag and userState go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ProductGroup()
            Get
                ' RaiseExceptionIfNecessary throws InvalidOperationException if the call was
                ' cancelled, or a TargetInvocationException wrapping the error if it failed. It
                ' runs before indexing because a failed call may carry no result.
                Me.RaiseExceptionIfNecessary
                ' Reached only after a successful call, and element 0 is the deserialized return
                ' value.
                Return CType(Me.results(0),ProductGroup())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCTProductGroups_WithAttributesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same layout as GetCTProductGroupsCompletedEventArgs. It holds the raw results for the
        ''' _WithAttributes group call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancellation flag and the userState that Result
            ' checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ProductGroup()
            Get
                ' Reading Result after a failed or cancelled call throws here instead of returning
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProductGroup())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCTProductsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of an asynchronous GetCTProducts call. They are cast only when Result is
        ''' read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CTPRODUCT()
            Get
                ' Failure and cancellation are surfaced before the cast, just as in the group
                ' event args.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CTPRODUCT())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCTProducts_WithAttributesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of an asynchronous GetCTProducts_WithAttributes call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CTPRODUCT()
            Get
                ' Checks for an error or cancellation first, then returns element 0 cast to a
                ' CTPRODUCT array.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CTPRODUCT())
            End Get
        End Property
    End Class
End Namespace
