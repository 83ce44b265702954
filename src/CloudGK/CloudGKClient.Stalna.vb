' Client-side proxy operations for the ICloudGK WCF service, built on ClientBase, offered in up to
' three forms: a blocking call straight to Channel, a Begin/End pair using IAsyncResult, and an
' event-based XxxAsync method with a XxxCompleted event. On the event-based path, XxxAsync packs
' its arguments into an Object array and hands it to ClientBase.InvokeAsync. InvokeAsync calls
' OnBeginXxx, which unpacks the array by position and calls BeginXxx. On completion, OnEndXxx
' calls EndXxx and returns the ByRef outputs followed by the return value as a new array.
' OnXxxCompleted then wraps that array in typed arguments and raises the event. The three
' delegates for each operation are created on first use and cached in fields. SnimiStavku_Stalna
' uses one request object and one response object, with extra overloads that convert to and from
' plain parameters.
Imports System.ComponentModel
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Completes a call already started on the same channel and returns the service's string.
        ''' sMessage is filled from the reply. Marked Advanced, so it is hidden from default
        ''' IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetZadnjiNalog_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGetZadnjiNalog_Stalna
            Return MyBase.Channel.EndGetZadnjiNalog_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Called by ClientBase.InvokeAsync with the array built in GetZadnjiNalog_StalnaAsync,
        ''' read by position. For example, a call with ("F1", "A", 2024, msg) arrives as inValues(0)
        ''' = "F1", inValues(1) = "A", inValues(2) = 2024 and inValues(3) = msg.
        ''' </summary>
        Private Function OnBeginGetZadnjiNalog_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim vrstaNaloga As String = CType(inValues(1),String)
            Dim UserGodina As Integer = CType(inValues(2),Integer)
            ' sMessage is a local copy, so anything the Begin call writes into it is not seen by
            ' the original caller. The reply's message comes back only through
            ' OnEndGetZadnjiNalog_Stalna.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginGetZadnjiNalog_Stalna(Firma, vrstaNaloga, UserGodina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the channel reports completion. It puts the ByRef output first and the return
        ''' value second, so the completed event receives sMessage at index 0 and the returned
        ''' string at index 1 of e.Results.
        ''' </summary>
        Private Function OnEndGetZadnjiNalog_Stalna(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) gives Nothing. The variable only needs a
            ' value so it can be passed ByRef, and End then overwrites it from the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndGetZadnjiNalog_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Posted by ClientBase.InvokeAsync to the synchronization context captured when the Async
        ''' call started. state is the InvokeAsyncCompletedEventArgs that carries the results array,
        ''' any exception, the cancelled flag and the user state.
        ''' </summary>
        Private Sub OnGetZadnjiNalog_StalnaCompleted(ByVal state As Object)
            ' GetZadnjiNalog_StalnaCompletedEvent is the backing field that VB generates for the
            ' event. With no handler attached, the results are dropped and no event arguments are
            ' allocated.
            If (Not (Me.GetZadnjiNalog_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' If End threw, e.Results is Nothing and e.Error holds the exception. Both are
                ' passed on unchanged for the handler to inspect.
                RaiseEvent GetZadnjiNalog_StalnaCompleted(Me, New GetZadnjiNalog_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Callers that have several calls of this operation in flight
        ''' need the other overload to tell the completions apart by UserState.
        ''' </summary>
        Public Overloads Sub GetZadnjiNalog_StalnaAsync(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal UserGodina As Integer, ByVal sMessage As String)
            Me.GetZadnjiNalog_StalnaAsync(Firma, vrstaNaloga, UserGodina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once and reports through GetZadnjiNalog_StalnaCompleted. Each delegate is
        ''' created only while its field is still Nothing, so later calls reuse the same instances.
        ''' </summary>
        Public Overloads Sub GetZadnjiNalog_StalnaAsync(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal UserGodina As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGetZadnjiNalog_StalnaDelegate Is Nothing) Then
                Me.onBeginGetZadnjiNalog_StalnaDelegate = AddressOf Me.OnBeginGetZadnjiNalog_Stalna
            End If
            If (Me.onEndGetZadnjiNalog_StalnaDelegate Is Nothing) Then
                Me.onEndGetZadnjiNalog_StalnaDelegate = AddressOf Me.OnEndGetZadnjiNalog_Stalna
            End If
            If (Me.onGetZadnjiNalog_StalnaCompletedDelegate Is Nothing) Then
                Me.onGetZadnjiNalog_StalnaCompletedDelegate = AddressOf Me.OnGetZadnjiNalog_StalnaCompleted
            End If
            ' The order of this argument array is the contract with OnBeginGetZadnjiNalog_Stalna,
            ' which reads it back by index. Adding or reordering a parameter means changing both
            ' places.
            MyBase.InvokeAsync(Me.onBeginGetZadnjiNalog_StalnaDelegate, New Object() {Firma, vrstaNaloga, UserGodina, sMessage}, Me.onEndGetZadnjiNalog_StalnaDelegate, Me.onGetZadnjiNalog_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call over the proxy's channel. It returns the service's Boolean and writes the
        ''' service's message into sMessage. Godina is Integer here, while the date-change and grid
        ''' operations below take Short.
        ''' </summary>
        Public Function ProvjeraDatumaNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal kontrolniDatum As Date, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.ProvjeraDatumaNaloga_Stalna
            Return MyBase.Channel.ProvjeraDatumaNaloga_Stalna(Firma, VN, Nalog, Godina, kontrolniDatum, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns immediately. callback runs when the reply arrives, and
        ''' asyncState comes back on the returned IAsyncResult. Pass that IAsyncResult to
        ''' EndProvjeraDatumaNaloga_Stalna to get the Boolean and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjeraDatumaNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal kontrolniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginProvjeraDatumaNaloga_Stalna
            Return MyBase.Channel.BeginProvjeraDatumaNaloga_Stalna(Firma, VN, Nalog, Godina, kontrolniDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Accepts only an IAsyncResult from BeginProvjeraDatumaNaloga_Stalna on this proxy.
        ''' sMessage is filled from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProvjeraDatumaNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndProvjeraDatumaNaloga_Stalna
            Return MyBase.Channel.EndProvjeraDatumaNaloga_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' The six positional slots must match the array in ProvjeraDatumaNaloga_StalnaAsync. CType
        ''' from Object applies VB conversion rules, so a slot holding an unexpected type is either
        ''' converted or throws InvalidCastException here, before anything is sent.
        ''' </summary>
        Private Function OnBeginProvjeraDatumaNaloga_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Integer = CType(inValues(3),Integer)
            ' The Async method always boxes a Date in slot 4, so this unboxing is exact. A Nothing
            ' in this slot would give the default Date rather than an error.
            Dim kontrolniDatum As Date = CType(inValues(4),Date)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginProvjeraDatumaNaloga_Stalna(Firma, VN, Nalog, Godina, kontrolniDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, retVal} with the Boolean boxed, so a False answer arrives as index 1
        ''' = False. If End throws, no array is built and the exception reaches the handler through
        ''' e.Error.
        ''' </summary>
        Private Function OnEndProvjeraDatumaNaloga_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Boolean = Me.EndProvjeraDatumaNaloga_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same completion pattern as the other operations. Without a subscriber nothing happens;
        ''' otherwise results, error, cancelled flag and user state are forwarded in
        ''' ProvjeraDatumaNaloga_StalnaCompletedEventArgs.
        ''' </summary>
        Private Sub OnProvjeraDatumaNaloga_StalnaCompleted(ByVal state As Object)
            If (Not (Me.ProvjeraDatumaNaloga_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProvjeraDatumaNaloga_StalnaCompleted(Me, New ProvjeraDatumaNaloga_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub ProvjeraDatumaNaloga_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal kontrolniDatum As Date, ByVal sMessage As String)
            Me.ProvjeraDatumaNaloga_StalnaAsync(Firma, VN, Nalog, Godina, kontrolniDatum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is taken ByVal, so it is only sent as input. The service's message reaches the
        ''' caller at index 0 of the completed event's results.
        ''' </summary>
        Public Overloads Sub ProvjeraDatumaNaloga_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal kontrolniDatum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginProvjeraDatumaNaloga_StalnaDelegate Is Nothing) Then
                Me.onBeginProvjeraDatumaNaloga_StalnaDelegate = AddressOf Me.OnBeginProvjeraDatumaNaloga_Stalna
            End If
            If (Me.onEndProvjeraDatumaNaloga_StalnaDelegate Is Nothing) Then
                Me.onEndProvjeraDatumaNaloga_StalnaDelegate = AddressOf Me.OnEndProvjeraDatumaNaloga_Stalna
            End If
            If (Me.onProvjeraDatumaNaloga_StalnaCompletedDelegate Is Nothing) Then
                Me.onProvjeraDatumaNaloga_StalnaCompletedDelegate = AddressOf Me.OnProvjeraDatumaNaloga_StalnaCompleted
            End If
            ' The array order Firma, VN, Nalog, Godina, kontrolniDatum, sMessage must stay in step
            ' with OnBeginProvjeraDatumaNaloga_Stalna.
            MyBase.InvokeAsync(Me.onBeginProvjeraDatumaNaloga_StalnaDelegate, New Object() {Firma, VN, Nalog, Godina, kontrolniDatum, sMessage}, Me.onEndProvjeraDatumaNaloga_StalnaDelegate, Me.onProvjeraDatumaNaloga_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has no message parameter, so the service's outcome comes back only as the returned
        ''' string. Godina is Short: a year such as 2024 fits, but narrowing an Integer year above
        ''' 32767 overflows.
        ''' </summary>
        Public Function PromjeniDatumNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal kontrolniDatum As Date) As String Implements LineWin.CloudGK.ICloudGK.PromjeniDatumNaloga_Stalna
            Return MyBase.Channel.PromjeniDatumNaloga_Stalna(Firma, VN, Nalog, Godina, kontrolniDatum)
        End Function
        
        ''' <summary>
        ''' Starts the date change and returns at once. Finish it with EndPromjeniDatumNaloga_Stalna
        ''' to read the returned string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPromjeniDatumNaloga_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal kontrolniDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPromjeniDatumNaloga_Stalna
            Return MyBase.Channel.BeginPromjeniDatumNaloga_Stalna(Firma, VN, Nalog, Godina, kontrolniDatum, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPromjeniDatumNaloga_Stalna(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndPromjeniDatumNaloga_Stalna
            Return MyBase.Channel.EndPromjeniDatumNaloga_Stalna(result)
        End Function
        
        ''' <summary>
        ''' The Async overload boxes a Short in slot 3, so the CType to Short here is exact.
        ''' </summary>
        Private Function OnBeginPromjeniDatumNaloga_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            Dim kontrolniDatum As Date = CType(inValues(4),Date)
            Return Me.BeginPromjeniDatumNaloga_Stalna(Firma, VN, Nalog, Godina, kontrolniDatum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef outputs, the results array has a single element: the returned string at
        ''' index 0.
        ''' </summary>
        Private Function OnEndPromjeniDatumNaloga_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPromjeniDatumNaloga_Stalna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion to PromjeniDatumNaloga_StalnaCompleted only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnPromjeniDatumNaloga_StalnaCompleted(ByVal state As Object)
            If (Not (Me.PromjeniDatumNaloga_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PromjeniDatumNaloga_StalnaCompleted(Me, New PromjeniDatumNaloga_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub PromjeniDatumNaloga_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal kontrolniDatum As Date)
            Me.PromjeniDatumNaloga_StalnaAsync(Firma, VN, Nalog, Godina, kontrolniDatum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are created lazily and cached in fields, as for the other operations.
        ''' </summary>
        Public Overloads Sub PromjeniDatumNaloga_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal kontrolniDatum As Date, ByVal userState As Object)
            If (Me.onBeginPromjeniDatumNaloga_StalnaDelegate Is Nothing) Then
                Me.onBeginPromjeniDatumNaloga_StalnaDelegate = AddressOf Me.OnBeginPromjeniDatumNaloga_Stalna
            End If
            If (Me.onEndPromjeniDatumNaloga_StalnaDelegate Is Nothing) Then
                Me.onEndPromjeniDatumNaloga_StalnaDelegate = AddressOf Me.OnEndPromjeniDatumNaloga_Stalna
            End If
            If (Me.onPromjeniDatumNaloga_StalnaCompletedDelegate Is Nothing) Then
                Me.onPromjeniDatumNaloga_StalnaCompletedDelegate = AddressOf Me.OnPromjeniDatumNaloga_StalnaCompleted
            End If
            ' The five-slot array must match the reads in OnBeginPromjeniDatumNaloga_Stalna, index
            ' for index.
            MyBase.InvokeAsync(Me.onBeginPromjeniDatumNaloga_StalnaDelegate, New Object() {Firma, VN, Nalog, Godina, kontrolniDatum}, Me.onEndPromjeniDatumNaloga_StalnaDelegate, Me.onPromjeniDatumNaloga_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the company and stavkaID. It returns the service's DataTable
        ''' and writes the service's message into sMessage.
        ''' </summary>
        Public Function LoadStavku_Stalna(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String) As System.Data.DataTable Implements LineWin.CloudGK.ICloudGK.LoadStavku_Stalna
            Return MyBase.Channel.LoadStavku_Stalna(Firma, stavkaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the load asynchronously. sMessage is sent with the request, and the reply's
        ''' message is read through EndLoadStavku_Stalna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadStavku_Stalna(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginLoadStavku_Stalna
            Return MyBase.Channel.BeginLoadStavku_Stalna(Firma, stavkaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataTable and fills sMessage from the reply of the call identified by
        ''' result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadStavku_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataTable Implements LineWin.CloudGK.ICloudGK.EndLoadStavku_Stalna
            Return MyBase.Channel.EndLoadStavku_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads Firma, stavkaID and sMessage from slots 0 to 2, in the order
        ''' LoadStavku_StalnaAsync packs them.
        ''' </summary>
        Private Function OnBeginLoadStavku_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim stavkaID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginLoadStavku_Stalna(Firma, stavkaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, table}, so the DataTable is at index 1, after the message.
        ''' </summary>
        Private Function OnEndLoadStavku_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndLoadStavku_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises LoadStavku_StalnaCompleted only when a handler is attached; on failure, e.Error
        ''' carries the exception.
        ''' </summary>
        Private Sub OnLoadStavku_StalnaCompleted(ByVal state As Object)
            If (Not (Me.LoadStavku_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadStavku_StalnaCompleted(Me, New LoadStavku_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub LoadStavku_StalnaAsync(ByVal Firma As String, ByVal stavkaID As Integer, ByVal sMessage As String)
            Me.LoadStavku_StalnaAsync(Firma, stavkaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based load that returns immediately; the table arrives through
        ''' LoadStavku_StalnaCompleted.
        ''' </summary>
        Public Overloads Sub LoadStavku_StalnaAsync(ByVal Firma As String, ByVal stavkaID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginLoadStavku_StalnaDelegate Is Nothing) Then
                Me.onBeginLoadStavku_StalnaDelegate = AddressOf Me.OnBeginLoadStavku_Stalna
            End If
            If (Me.onEndLoadStavku_StalnaDelegate Is Nothing) Then
                Me.onEndLoadStavku_StalnaDelegate = AddressOf Me.OnEndLoadStavku_Stalna
            End If
            If (Me.onLoadStavku_StalnaCompletedDelegate Is Nothing) Then
                Me.onLoadStavku_StalnaCompletedDelegate = AddressOf Me.OnLoadStavku_StalnaCompleted
            End If
            ' The array order Firma, stavkaID, sMessage is read back by OnBeginLoadStavku_Stalna.
            MyBase.InvokeAsync(Me.onBeginLoadStavku_StalnaDelegate, New Object() {Firma, stavkaID, sMessage}, Me.onEndLoadStavku_StalnaDelegate, Me.onLoadStavku_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole request travels as one GK_SS_SnimiReq and the reply as
        ''' one GK_SS_SnimiResponse. The overload below builds the request from plain parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SnimiStavku_Stalna(ByVal request As LineWin.CloudGK.GK_SS_SnimiReq) As LineWin.CloudGK.GK_SS_SnimiResponse Implements LineWin.CloudGK.ICloudGK.SnimiStavku_Stalna
            Return MyBase.Channel.SnimiStavku_Stalna(request)
        End Function
        
        ''' <summary>
        ''' Not part of ICloudGK. It copies the three inputs into a new request, sends it, then
        ''' splits the response into tmpGuid, sMessage and the returned NoviID. The incoming values
        ''' of tmpGuid and sMessage are never read, only overwritten.
        ''' </summary>
        Public Function SnimiStavku_Stalna(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef tmpGuid As Integer, ByRef sMessage As String) As Integer
            Dim inValue As LineWin.CloudGK.GK_SS_SnimiReq = New LineWin.CloudGK.GK_SS_SnimiReq()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' Calling through the interface cast selects the Implements member above rather than
            ' this overload of the same name. That member forwards to the channel.
            Dim retVal As LineWin.CloudGK.GK_SS_SnimiResponse = CType(Me,LineWin.CloudGK.ICloudGK).SnimiStavku_Stalna(inValue)
            tmpGuid = retVal.tmpGuid
            sMessage = retVal.sMessage
            ' For example, a response with NoviID = 42 and tmpGuid = 7 returns 42 and leaves 7 in
            ' the caller's tmpGuid.
            Return retVal.NoviID
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStavku_Stalna(ByVal request As LineWin.CloudGK.GK_SS_SnimiReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSnimiStavku_Stalna
            ' Starts the message-contract call. The matching End returns the whole
            ' GK_SS_SnimiResponse.
            Return MyBase.Channel.BeginSnimiStavku_Stalna(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous flat overload and starts the call. It has no
        ''' ByRef outputs, because results exist only once EndSnimiStavku_Stalna runs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStavku_Stalna(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudGK.GK_SS_SnimiReq = New LineWin.CloudGK.GK_SS_SnimiReq()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me,LineWin.CloudGK.ICloudGK).BeginSnimiStavku_Stalna(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStavku_Stalna(ByVal result As System.IAsyncResult) As LineWin.CloudGK.GK_SS_SnimiResponse Implements LineWin.CloudGK.ICloudGK.EndSnimiStavku_Stalna
            ' Returns the response object unchanged. The flat End overload below unpacks it.
            Return MyBase.Channel.EndSnimiStavku_Stalna(result)
        End Function
        
        ''' <summary>
        ''' Takes an IAsyncResult from either BeginSnimiStavku_Stalna overload and splits the
        ''' response the same way as the synchronous flat overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStavku_Stalna(ByVal result As System.IAsyncResult, ByRef tmpGuid As Integer, ByRef sMessage As String) As Integer
            Dim retVal As LineWin.CloudGK.GK_SS_SnimiResponse = CType(Me,LineWin.CloudGK.ICloudGK).EndSnimiStavku_Stalna(result)
            tmpGuid = retVal.tmpGuid
            sMessage = retVal.sMessage
            Return retVal.NoviID
        End Function
        
        ''' <summary>
        ''' The slot order FirmaID, isNew, DSS matches SnimiStavku_StalnaAsync. The array holds the
        ''' caller's DataSet reference, which is cast back here.
        ''' </summary>
        Private Function OnBeginSnimiStavku_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimiStavku_Stalna(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs are initialised to defaults (0 and Nothing) only so they can be passed
        ''' ByRef. The result array is {tmpGuid, sMessage, NoviID}, for example {7, message, 42} for
        ''' the response above, so the new ID is at index 2.
        ''' </summary>
        Private Function OnEndSnimiStavku_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim tmpGuid As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndSnimiStavku_Stalna(result, tmpGuid, sMessage)
            Return New Object() {tmpGuid, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SnimiStavku_StalnaCompleted with the three-element results, but only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnSnimiStavku_StalnaCompleted(ByVal state As Object)
            If (Not (Me.SnimiStavku_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiStavku_StalnaCompleted(Me, New SnimiStavku_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub SnimiStavku_StalnaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.SnimiStavku_StalnaAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based save; tmpGuid, sMessage and the new ID all come back through the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub SnimiStavku_StalnaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSnimiStavku_StalnaDelegate Is Nothing) Then
                Me.onBeginSnimiStavku_StalnaDelegate = AddressOf Me.OnBeginSnimiStavku_Stalna
            End If
            If (Me.onEndSnimiStavku_StalnaDelegate Is Nothing) Then
                Me.onEndSnimiStavku_StalnaDelegate = AddressOf Me.OnEndSnimiStavku_Stalna
            End If
            If (Me.onSnimiStavku_StalnaCompletedDelegate Is Nothing) Then
                Me.onSnimiStavku_StalnaCompletedDelegate = AddressOf Me.OnSnimiStavku_StalnaCompleted
            End If
            ' This three-slot array must stay aligned with OnBeginSnimiStavku_Stalna.
            MyBase.InvokeAsync(Me.onBeginSnimiStavku_StalnaDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimiStavku_StalnaDelegate, Me.onSnimiStavku_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that passes five filter values to the service and returns its DataSet.
        ''' Unlike several operations here, it has no sMessage output.
        ''' </summary>
        Public Function PopulateGrid_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGrid_Stalna
            Return MyBase.Channel.PopulateGrid_Stalna(Firma, VN, Nalog, Godina, Knjizeno)
        End Function
        
        ''' <summary>
        ''' Starts the grid load. Finish it with EndPopulateGrid_Stalna to get the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGrid_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGrid_Stalna
            Return MyBase.Channel.BeginPopulateGrid_Stalna(Firma, VN, Nalog, Godina, Knjizeno, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGrid_Stalna(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGrid_Stalna
            Return MyBase.Channel.EndPopulateGrid_Stalna(result)
        End Function
        
        ''' <summary>
        ''' Knjizeno is unboxed as Byte, matching the Byte parameter that PopulateGrid_StalnaAsync
        ''' boxes into slot 4. Its range is 0 to 255.
        ''' </summary>
        Private Function OnBeginPopulateGrid_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            Dim Knjizeno As Byte = CType(inValues(4),Byte)
            Return Me.BeginPopulateGrid_Stalna(Firma, VN, Nalog, Godina, Knjizeno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element results: the DataSet at index 0.
        ''' </summary>
        Private Function OnEndPopulateGrid_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGrid_Stalna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion only when PopulateGrid_StalnaCompleted has a subscriber.
        ''' </summary>
        Private Sub OnPopulateGrid_StalnaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGrid_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGrid_StalnaCompleted(Me, New PopulateGrid_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub PopulateGrid_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte)
            Me.PopulateGrid_StalnaAsync(Firma, VN, Nalog, Godina, Knjizeno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based grid load; the DataSet arrives through PopulateGrid_StalnaCompleted.
        ''' </summary>
        Public Overloads Sub PopulateGrid_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte, ByVal userState As Object)
            If (Me.onBeginPopulateGrid_StalnaDelegate Is Nothing) Then
                Me.onBeginPopulateGrid_StalnaDelegate = AddressOf Me.OnBeginPopulateGrid_Stalna
            End If
            If (Me.onEndPopulateGrid_StalnaDelegate Is Nothing) Then
                Me.onEndPopulateGrid_StalnaDelegate = AddressOf Me.OnEndPopulateGrid_Stalna
            End If
            If (Me.onPopulateGrid_StalnaCompletedDelegate Is Nothing) Then
                Me.onPopulateGrid_StalnaCompletedDelegate = AddressOf Me.OnPopulateGrid_StalnaCompleted
            End If
            ' The array order Firma, VN, Nalog, Godina, Knjizeno is read back by index in
            ' OnBeginPopulateGrid_Stalna.
            MyBase.InvokeAsync(Me.onBeginPopulateGrid_StalnaDelegate, New Object() {Firma, VN, Nalog, Godina, Knjizeno}, Me.onEndPopulateGrid_StalnaDelegate, Me.onPopulateGrid_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only FirmaID and the message. It returns the service's DataSet
        ''' and writes the reply's message into sMessage.
        ''' </summary>
        Public Function PopulateGrid_Stalna_Knjizenje(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGrid_Stalna_Knjizenje
            Return MyBase.Channel.PopulateGrid_Stalna_Knjizenje(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call; the DataSet and the message are read through
        ''' EndPopulateGrid_Stalna_Knjizenje.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGrid_Stalna_Knjizenje(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGrid_Stalna_Knjizenje
            Return MyBase.Channel.BeginPopulateGrid_Stalna_Knjizenje(FirmaID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGrid_Stalna_Knjizenje(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGrid_Stalna_Knjizenje
            Return MyBase.Channel.EndPopulateGrid_Stalna_Knjizenje(sMessage, result)
        End Function
        
        ''' <summary>
        ''' sMessage travels in slot 1 only as an input to the request.
        ''' </summary>
        Private Function OnBeginPopulateGrid_Stalna_Knjizenje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginPopulateGrid_Stalna_Knjizenje(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, dataSet}, so the DataSet is at index 1.
        ''' </summary>
        Private Function OnEndPopulateGrid_Stalna_Knjizenje(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGrid_Stalna_Knjizenje(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGrid_Stalna_KnjizenjeCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPopulateGrid_Stalna_KnjizenjeCompleted(ByVal state As Object)
            If (Not (Me.PopulateGrid_Stalna_KnjizenjeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGrid_Stalna_KnjizenjeCompleted(Me, New PopulateGrid_Stalna_KnjizenjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub PopulateGrid_Stalna_KnjizenjeAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.PopulateGrid_Stalna_KnjizenjeAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form; its results come through PopulateGrid_Stalna_KnjizenjeCompleted.
        ''' </summary>
        Public Overloads Sub PopulateGrid_Stalna_KnjizenjeAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGrid_Stalna_KnjizenjeDelegate Is Nothing) Then
                Me.onBeginPopulateGrid_Stalna_KnjizenjeDelegate = AddressOf Me.OnBeginPopulateGrid_Stalna_Knjizenje
            End If
            If (Me.onEndPopulateGrid_Stalna_KnjizenjeDelegate Is Nothing) Then
                Me.onEndPopulateGrid_Stalna_KnjizenjeDelegate = AddressOf Me.OnEndPopulateGrid_Stalna_Knjizenje
            End If
            If (Me.onPopulateGrid_Stalna_KnjizenjeCompletedDelegate Is Nothing) Then
                Me.onPopulateGrid_Stalna_KnjizenjeCompletedDelegate = AddressOf Me.OnPopulateGrid_Stalna_KnjizenjeCompleted
            End If
            ' The two-slot array FirmaID, sMessage must match
            ' OnBeginPopulateGrid_Stalna_Knjizenje.
            MyBase.InvokeAsync(Me.onBeginPopulateGrid_Stalna_KnjizenjeDelegate, New Object() {FirmaID, sMessage}, Me.onEndPopulateGrid_Stalna_KnjizenjeDelegate, Me.onPopulateGrid_Stalna_KnjizenjeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends two DataSets and the bSaGK flag to the service. It returns the
        ''' service's Boolean and writes the reply's message into sMessage.
        ''' </summary>
        Public Function Knjizi_Stalna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal bSaGK As Boolean, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.Knjizi_Stalna
            Return MyBase.Channel.Knjizi_Stalna(FirmaID, xDS, bSaGK, DSPosto, sMessage)
        End Function
        
    End Class
    
End Namespace
