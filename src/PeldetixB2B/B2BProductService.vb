' Acts as a SOAP client for a remote product catalogue service that returns every result as a
' DataSet. Each remote operation has a blocking method that hands its arguments to the base
' protocol's Invoke and casts the first returned value. Each operation also has two asynchronous
' overloads that start the same call through InvokeAsync. Their completions come back through one
' cached callback delegate per operation into a private handler, which wraps the base completion
' data in operation-specific event args and raises the matching public event. The constructor
' reads the endpoint address from application settings. Url and UseDefaultCredentials shadow the
' base properties so that default credentials are turned on for a localhost endpoint on a high
' port and turned off again if that endpoint is moved elsewhere, unless the caller set them
' explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace PeldetixB2B
    
    ''' <summary>
    ''' The binding name and namespace here match the SOAP action and request and response
    ''' namespaces on every operation below, so they have to change together. DebuggerStepThrough
    ''' makes the debugger step over these members rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="B2BProductServiceSoap", [Namespace]:="http://www.msan.hr/B2B/")>  _
    Public Class B2BProductService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of the twelve completion-callback fields starts as Nothing. It is filled the first
        ''' time its operation is called asynchronously and then reused for every later call, so
        ''' concurrent calls to one operation share a single callback.
        ''' </summary>
        Private GetProductsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsGalleryListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsPriceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsPriceListBySalesChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsSpecificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsSpecificationIceCatOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsReplacementListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsRelatedListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsBarcodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCategoriesListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductsCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while UseDefaultCredentials holds the value the constructor chose
        ''' automatically for a local endpoint. The Url setter may undo that automatic choice but
        ''' never one made by a caller. Only the constructor ever sets this to False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowing setter. If the settings value is
            ' Nothing, it is treated as non-local. Any other value that does not parse as an
            ' absolute URI makes the Uri constructor inside IsLocalFileSystemWebService throw, so
            ' construction fails.
            Me.Url = Global.LineWin.My.MySettings.Default.LineWin_PeldetixB2B_B2BProductService
            ' For example, a setting with host localhost and port 8080 takes the first branch. The
            ' same host on port 80 takes the second branch, because the port is below 1024.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This has to follow the assignment above. Setting UseDefaultCredentials through
                ' the shadowing property marks the choice as explicit, and this line reverts the
                ' flag so that a later move to a non-local Url can switch the credentials back
                ' off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, the base's current credential setting is treated as a
                ' deliberate choice. Because the flag is now True and nothing but the constructor
                ' clears it, the Url setter will not change UseDefaultCredentials for this
                ' instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than overrides. Code that holds this proxy typed as the base class
        ''' reaches MyBase.Url directly and skips the credential reset below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The reset needs all three conditions: the current address is local, the
                ' credentials were set automatically, and the new address is not local. The old
                ' address is tested before it is replaced, so the assignment must stay last. For
                ' example, moving from localhost port 8080 to a remote host clears default
                ' credentials, while moving between two localhost high ports keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Once cleared,
                    ' moving back to a local address does not turn the credentials on again,
                    ' because the old address then fails the first condition.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even one that repeats the current value, counts as explicit. It stops
        ''' the Url setter from ever changing the credentials for this instance.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised only by its operation's private completion handler. The base
        ''' delivers completions through the synchronization context captured when the call started,
        ''' for example the UI thread if a form started it. A handler added after the call starts
        ''' but before it finishes still receives the result.
        ''' </summary>
        Public Event GetProductsListCompleted As GetProductsListCompletedEventHandler
        
        Public Event GetProductsGalleryListCompleted As GetProductsGalleryListCompletedEventHandler
        
        Public Event GetProductsPriceListCompleted As GetProductsPriceListCompletedEventHandler
        
        Public Event GetProductsPriceListBySalesChannelCompleted As GetProductsPriceListBySalesChannelCompletedEventHandler
        
        Public Event GetProductsAvailabilityCompleted As GetProductsAvailabilityCompletedEventHandler
        
        Public Event GetProductsSpecificationCompleted As GetProductsSpecificationCompletedEventHandler
        
        Public Event GetProductsSpecificationIceCatCompleted As GetProductsSpecificationIceCatCompletedEventHandler
        
        Public Event GetProductsReplacementListCompleted As GetProductsReplacementListCompletedEventHandler
        
        Public Event GetProductsRelatedListCompleted As GetProductsRelatedListCompletedEventHandler
        
        Public Event GetProductsBarcodesCompleted As GetProductsBarcodesCompletedEventHandler
        
        Public Event GetCategoriesListCompleted As GetCategoriesListCompletedEventHandler
        
        Public Event GetProductsCategoryCompleted As GetProductsCategoryCompletedEventHandler
        
        ''' <summary>
        ''' Literal, wrapped document style puts the request in an element named after the
        ''' operation, with one child element per parameter named exactly like the parameter.
        ''' Renaming ProductCode or ProductType therefore changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsList", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsList(ByVal ProductCode As String, ByVal ProductType As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name given here, so the string must
            ' match the method's own name. It serializes the arguments in array order, posts the
            ' request to Url and blocks until the reply arrives. A SOAP fault surfaces as a
            ' SoapException and a transport failure as a WebException.
            Dim results() As Object = Me.Invoke("GetProductsList", New Object() {ProductCode, ProductType})
            ' results(0) holds the deserialized return value; further entries would hold out
            ' parameters, and this operation has none. A reply with no DataSet gives Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so completions started through this overload all
        ''' report Nothing in UserState and cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub GetProductsListAsync(ByVal ProductCode As String, ByVal ProductType As String)
            Me.GetProductsListAsync(ProductCode, ProductType, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsListAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal userState As Object)
            ' Because the delegate is cached, every asynchronous call to this operation shares one
            ' callback, which tells calls apart only by the userState handed back with each
            ' completion.
            If (Me.GetProductsListOperationCompleted Is Nothing) Then
                Me.GetProductsListOperationCompleted = AddressOf Me.OnGetProductsListOperationCompleted
            End If
            ' Returns immediately. InvokeAsync also takes its parameter metadata from the blocking
            ' GetProductsList method, so that method must keep this name and parameter order for
            ' the asynchronous path to work.
            Me.InvokeAsync("GetProductsList", New Object() {ProductCode, ProductType}, Me.GetProductsListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsListOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing delegate. When nothing is subscribed, the completed
            ' result and any error it carries are discarded without notice.
            If (Not (Me.GetProductsListCompletedEvent) Is Nothing) Then
                ' The base protocol passes its InvokeCompletedEventArgs as the callback argument,
                ' which is why this cast is done without a type check.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the raw returned objects, with the DataSet at index 0 as in the
                ' blocking call. Error and Cancelled are passed on unchanged, so subscribers have
                ' to check them before reading the result.
                RaiseEvent GetProductsListCompleted(Me, New GetProductsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsGalleryList", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsGalleryList(ByVal ProductCode As String, ByVal ProductType As String) As System.Data.DataSet
            ' Uses the same two parameters as GetProductsList and differs only in operation name.
            ' Swapping the two values in this array would still compile, but each value would then
            ' be sent under the other parameter's element.
            Dim results() As Object = Me.Invoke("GetProductsGalleryList", New Object() {ProductCode, ProductType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsGalleryListAsync(ByVal ProductCode As String, ByVal ProductType As String)
            Me.GetProductsGalleryListAsync(ProductCode, ProductType, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsGalleryListAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal userState As Object)
            If (Me.GetProductsGalleryListOperationCompleted Is Nothing) Then
                Me.GetProductsGalleryListOperationCompleted = AddressOf Me.OnGetProductsGalleryListOperationCompleted
            End If
            ' The completion arrives at OnGetProductsGalleryListOperationCompleted through the
            ' cached delegate, not through GetProductsListCompleted, even though both requests
            ' have the same shape.
            Me.InvokeAsync("GetProductsGalleryList", New Object() {ProductCode, ProductType}, Me.GetProductsGalleryListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsGalleryListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsGalleryListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive GetProductsGalleryListCompletedEventArgs built from the same
                ' four base values as every other operation.
                RaiseEvent GetProductsGalleryListCompleted(Me, New GetProductsGalleryListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsPriceList", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsPriceList(ByVal ProductCode As String, ByVal ProductType As String, ByVal Brand As String, ByVal OnPromotion As Boolean) As System.Data.DataSet
            ' OnPromotion is a Boolean value type. It is boxed into the arguments array and always
            ' sent as True or False, so it cannot be left out the way a Nothing reference might
            ' be.
            Dim results() As Object = Me.Invoke("GetProductsPriceList", New Object() {ProductCode, ProductType, Brand, OnPromotion})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub GetProductsPriceListAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal Brand As String, ByVal OnPromotion As Boolean)
            Me.GetProductsPriceListAsync(ProductCode, ProductType, Brand, OnPromotion, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsPriceListAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal Brand As String, ByVal OnPromotion As Boolean, ByVal userState As Object)
            If (Me.GetProductsPriceListOperationCompleted Is Nothing) Then
                Me.GetProductsPriceListOperationCompleted = AddressOf Me.OnGetProductsPriceListOperationCompleted
            End If
            ' The four values stay in the order ProductCode, ProductType, Brand, OnPromotion,
            ' because InvokeAsync pairs them by position with the parameters of the blocking
            ' GetProductsPriceList.
            Me.InvokeAsync("GetProductsPriceList", New Object() {ProductCode, ProductType, Brand, OnPromotion}, Me.GetProductsPriceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsPriceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsPriceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event-args type belongs to this operation only, so subscribers here never
                ' receive results from GetProductsPriceListBySalesChannel, even though both return
                ' a DataSet.
                RaiseEvent GetProductsPriceListCompleted(Me, New GetProductsPriceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsPriceListBySalesChannel", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsPriceListBySalesChannel(ByVal ProductCode As String, ByVal ProductType As String, ByVal Brand As String, ByVal OnPromotion As Boolean, ByVal salesChannelID As Integer) As System.Data.DataSet
            ' Sends the four price-list arguments followed by salesChannelID. The Integer is boxed
            ' and placed last, matching its position in the parameter list.
            Dim results() As Object = Me.Invoke("GetProductsPriceListBySalesChannel", New Object() {ProductCode, ProductType, Brand, OnPromotion, salesChannelID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsPriceListBySalesChannelAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal Brand As String, ByVal OnPromotion As Boolean, ByVal salesChannelID As Integer)
            Me.GetProductsPriceListBySalesChannelAsync(ProductCode, ProductType, Brand, OnPromotion, salesChannelID, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsPriceListBySalesChannelAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal Brand As String, ByVal OnPromotion As Boolean, ByVal salesChannelID As Integer, ByVal userState As Object)
            If (Me.GetProductsPriceListBySalesChannelOperationCompleted Is Nothing) Then
                Me.GetProductsPriceListBySalesChannelOperationCompleted = AddressOf Me.OnGetProductsPriceListBySalesChannelOperationCompleted
            End If
            ' The five-element array must keep the same order as the blocking method's parameters.
            ' Inserting a value anywhere else would shift each later value onto the wrong element.
            Me.InvokeAsync("GetProductsPriceListBySalesChannel", New Object() {ProductCode, ProductType, Brand, OnPromotion, salesChannelID}, Me.GetProductsPriceListBySalesChannelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsPriceListBySalesChannelOperationCompleted(ByVal arg As Object)
            ' Runs once per completed call. When several sales-channel requests overlap, each
            ' completion raises the event separately with its own UserState.
            If (Not (Me.GetProductsPriceListBySalesChannelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductsPriceListBySalesChannelCompleted(Me, New GetProductsPriceListBySalesChannelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsAvailability", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsAvailability(ByVal ProductCode As String) As System.Data.DataSet
            ' Only the product code is sent, so this request carries no product type, unlike the
            ' list, gallery and specification operations.
            Dim results() As Object = Me.Invoke("GetProductsAvailability", New Object() {ProductCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsAvailabilityAsync(ByVal ProductCode As String)
            Me.GetProductsAvailabilityAsync(ProductCode, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsAvailabilityAsync(ByVal ProductCode As String, ByVal userState As Object)
            If (Me.GetProductsAvailabilityOperationCompleted Is Nothing) Then
                Me.GetProductsAvailabilityOperationCompleted = AddressOf Me.OnGetProductsAvailabilityOperationCompleted
            End If
            ' A single-element Object array is still required, because InvokeAsync takes its
            ' arguments positionally as an array.
            Me.InvokeAsync("GetProductsAvailability", New Object() {ProductCode}, Me.GetProductsAvailabilityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsAvailabilityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsAvailabilityCompletedEvent) Is Nothing) Then
                ' The same cast-and-wrap step as the other handlers, here producing
                ' GetProductsAvailabilityCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductsAvailabilityCompleted(Me, New GetProductsAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsSpecification", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsSpecification(ByVal ProductCode As String, ByVal ProductType As String) As System.Data.DataSet
            ' The request has the same shape as GetProductsList and GetProductsGalleryList. Only
            ' the SOAP action and wrapper element name send it to a different server operation.
            Dim results() As Object = Me.Invoke("GetProductsSpecification", New Object() {ProductCode, ProductType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsSpecificationAsync(ByVal ProductCode As String, ByVal ProductType As String)
            Me.GetProductsSpecificationAsync(ProductCode, ProductType, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsSpecificationAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal userState As Object)
            If (Me.GetProductsSpecificationOperationCompleted Is Nothing) Then
                Me.GetProductsSpecificationOperationCompleted = AddressOf Me.OnGetProductsSpecificationOperationCompleted
            End If
            ' Completion is routed to OnGetProductsSpecificationOperationCompleted, which raises
            ' GetProductsSpecificationCompleted only if something is subscribed at that moment.
            Me.InvokeAsync("GetProductsSpecification", New Object() {ProductCode, ProductType}, Me.GetProductsSpecificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsSpecificationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsSpecificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductsSpecificationCompleted(Me, New GetProductsSpecificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsSpecificationIceCat", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsSpecificationIceCat(ByVal ProductCode As String, ByVal ProductType As String) As System.Data.DataSet
            ' A separate operation with the same parameters as GetProductsSpecification. The two
            ' cannot share one method, because Invoke takes the SOAP action from the method whose
            ' name is passed.
            Dim results() As Object = Me.Invoke("GetProductsSpecificationIceCat", New Object() {ProductCode, ProductType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsSpecificationIceCatAsync(ByVal ProductCode As String, ByVal ProductType As String)
            Me.GetProductsSpecificationIceCatAsync(ProductCode, ProductType, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsSpecificationIceCatAsync(ByVal ProductCode As String, ByVal ProductType As String, ByVal userState As Object)
            If (Me.GetProductsSpecificationIceCatOperationCompleted Is Nothing) Then
                Me.GetProductsSpecificationIceCatOperationCompleted = AddressOf Me.OnGetProductsSpecificationIceCatOperationCompleted
            End If
            ' The cached delegate for this operation is separate from the one for
            ' GetProductsSpecification, so their completions never reach each other's events.
            Me.InvokeAsync("GetProductsSpecificationIceCat", New Object() {ProductCode, ProductType}, Me.GetProductsSpecificationIceCatOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsSpecificationIceCatOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsSpecificationIceCatCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductsSpecificationIceCatCompleted(Me, New GetProductsSpecificationIceCatCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsReplacementList", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsReplacementList(ByVal ProductCode As String) As System.Data.DataSet
            ' Takes only a product code. The whole reply comes back as one DataSet, which the
            ' caller has to read.
            Dim results() As Object = Me.Invoke("GetProductsReplacementList", New Object() {ProductCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsReplacementListAsync(ByVal ProductCode As String)
            Me.GetProductsReplacementListAsync(ProductCode, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsReplacementListAsync(ByVal ProductCode As String, ByVal userState As Object)
            If (Me.GetProductsReplacementListOperationCompleted Is Nothing) Then
                Me.GetProductsReplacementListOperationCompleted = AddressOf Me.OnGetProductsReplacementListOperationCompleted
            End If
            ' The userState passed here is returned unchanged in
            ' GetProductsReplacementListCompletedEventArgs and is the only way to match a
            ' completion to its request.
            Me.InvokeAsync("GetProductsReplacementList", New Object() {ProductCode}, Me.GetProductsReplacementListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsReplacementListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsReplacementListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductsReplacementListCompleted(Me, New GetProductsReplacementListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsRelatedList", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsRelatedList(ByVal ProductCode As String) As System.Data.DataSet
            ' Like GetProductsReplacementList, this sends the product code alone and differs from
            ' it only in the operation named.
            Dim results() As Object = Me.Invoke("GetProductsRelatedList", New Object() {ProductCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsRelatedListAsync(ByVal ProductCode As String)
            Me.GetProductsRelatedListAsync(ProductCode, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsRelatedListAsync(ByVal ProductCode As String, ByVal userState As Object)
            If (Me.GetProductsRelatedListOperationCompleted Is Nothing) Then
                Me.GetProductsRelatedListOperationCompleted = AddressOf Me.OnGetProductsRelatedListOperationCompleted
            End If
            ' Returns before the request completes. Any failure is reported later through the
            ' completion event's Error, not thrown from here.
            Me.InvokeAsync("GetProductsRelatedList", New Object() {ProductCode}, Me.GetProductsRelatedListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsRelatedListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsRelatedListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductsRelatedListCompleted(Me, New GetProductsRelatedListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsBarcodes", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsBarcodes(ByVal ProductCode As String) As System.Data.DataSet
            ' Sends a single product code. A SOAP fault from the server is thrown from Invoke as a
            ' SoapException before the cast is reached.
            Dim results() As Object = Me.Invoke("GetProductsBarcodes", New Object() {ProductCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsBarcodesAsync(ByVal ProductCode As String)
            Me.GetProductsBarcodesAsync(ProductCode, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsBarcodesAsync(ByVal ProductCode As String, ByVal userState As Object)
            If (Me.GetProductsBarcodesOperationCompleted Is Nothing) Then
                Me.GetProductsBarcodesOperationCompleted = AddressOf Me.OnGetProductsBarcodesOperationCompleted
            End If
            ' As with every asynchronous overload, the callback field is filled just above, so the
            ' first call and all later calls pass the same delegate.
            Me.InvokeAsync("GetProductsBarcodes", New Object() {ProductCode}, Me.GetProductsBarcodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsBarcodesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsBarcodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductsBarcodesCompleted(Me, New GetProductsBarcodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetCategoriesList", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCategoriesList(ByVal CategoryTypeID As Integer) As System.Data.DataSet
            ' The only operation keyed by an Integer alone. CategoryTypeID is boxed and serialized
            ' as a number, and zero or negative values are sent as given with no check in this
            ' method.
            Dim results() As Object = Me.Invoke("GetCategoriesList", New Object() {CategoryTypeID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCategoriesListAsync(ByVal CategoryTypeID As Integer)
            Me.GetCategoriesListAsync(CategoryTypeID, Nothing)
        End Sub
        
        Public Overloads Sub GetCategoriesListAsync(ByVal CategoryTypeID As Integer, ByVal userState As Object)
            If (Me.GetCategoriesListOperationCompleted Is Nothing) Then
                Me.GetCategoriesListOperationCompleted = AddressOf Me.OnGetCategoriesListOperationCompleted
            End If
            ' The category type ID is the single positional argument, matching the blocking
            ' GetCategoriesList that InvokeAsync reads its metadata from.
            Me.InvokeAsync("GetCategoriesList", New Object() {CategoryTypeID}, Me.GetCategoriesListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCategoriesListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCategoriesListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCategoriesListCompleted(Me, New GetCategoriesListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.msan.hr/B2B/GetProductsCategory", RequestNamespace:="http://www.msan.hr/B2B/", ResponseNamespace:="http://www.msan.hr/B2B/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductsCategory(ByVal CategoryTypeID As Integer, ByVal ProductCode As String) As System.Data.DataSet
            ' The arguments run category type first, then product code, which is the reverse of
            ' the operations that start with ProductCode. The array must follow this method's own
            ' parameter order.
            Dim results() As Object = Me.Invoke("GetProductsCategory", New Object() {CategoryTypeID, ProductCode})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProductsCategoryAsync(ByVal CategoryTypeID As Integer, ByVal ProductCode As String)
            Me.GetProductsCategoryAsync(CategoryTypeID, ProductCode, Nothing)
        End Sub
        
        Public Overloads Sub GetProductsCategoryAsync(ByVal CategoryTypeID As Integer, ByVal ProductCode As String, ByVal userState As Object)
            If (Me.GetProductsCategoryOperationCompleted Is Nothing) Then
                Me.GetProductsCategoryOperationCompleted = AddressOf Me.OnGetProductsCategoryOperationCompleted
            End If
            ' Sends the two values in the same category-first order as the blocking call.
            ' Reversing them here would pair the Integer with the string parameter.
            Me.InvokeAsync("GetProductsCategory", New Object() {CategoryTypeID, ProductCode}, Me.GetProductsCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductsCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProductsCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The last of the twelve completion handlers. All of them follow this same check,
                ' cast and raise sequence.
                RaiseEvent GetProductsCategoryCompleted(Me, New GetProductsCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base, which looks for a pending call started with the same userState and
        ''' cancels it. The outcome is reported through the Cancelled flag of that operation's
        ''' completion event. Calls started without user state carry Nothing.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Throws UriFormatException for a relative or malformed address, and the exception
            ' passes up to the constructor or the Url setter that called this method.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
