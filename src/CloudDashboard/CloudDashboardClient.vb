' Calls the four operations of the ICloudDashboard service contract through a ClientBase channel,
' and offers each one in three forms: a blocking call, a Begin/End pair, and an event-based
' XxxAsync method. The blocking and Begin/End forms pass straight to MyBase.Channel. The XxxAsync
' form gives ClientBase.InvokeAsync three cached delegates. OnBegin unpacks an Object array of
' arguments and calls Begin, OnEnd calls End and packs the outputs into an Object array, and
' OnXxxCompleted turns that array into a typed event args object and raises the matching Completed
' event. The order of the argument array built in each XxxAsync must match the indexes its OnBegin
' reads.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudDashboard
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CloudDashboardClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard)
        Implements LineWin.CloudDashboard.ICloudDashboard
        
        ''' <summary>
        ''' Cached on the first Dashboard_KontaMjeseciAsync call and reused on later calls, so those
        ''' calls allocate no new delegate; InvokeAsync calls it with the argument array built
        ''' there.
        ''' </summary>
        Private onBeginDashboard_KontaMjeseciDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Passed to InvokeAsync as the end step; it gathers the ByRef sMsg output and the returned
        ''' DataSet into one array.
        ''' </summary>
        Private onEndDashboard_KontaMjeseciDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Posted by InvokeAsync once the call finishes, with an InvokeAsyncCompletedEventArgs as
        ''' its state object.
        ''' </summary>
        Private onDashboard_KontaMjeseciCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegates for the Dashboard_TopKupciDobavljaci event-based call, created lazily in the
        ''' same way as the KontaMjeseci ones.
        ''' </summary>
        Private onBeginDashboard_TopKupciDobavljaciDelegate As BeginOperationDelegate
        
        Private onEndDashboard_TopKupciDobavljaciDelegate As EndOperationDelegate
        
        Private onDashboard_TopKupciDobavljaciCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegates for Dashboard_ToDoList, created on first use by Dashboard_ToDoListAsync.
        ''' </summary>
        Private onBeginDashboard_ToDoListDelegate As BeginOperationDelegate
        
        Private onEndDashboard_ToDoListDelegate As EndOperationDelegate
        
        Private onDashboard_ToDoListCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegates for Dashboard_Racuni, created on first use by Dashboard_RacuniAsync.
        ''' </summary>
        Private onBeginDashboard_RacuniDelegate As BeginOperationDelegate
        
        Private onEndDashboard_RacuniDelegate As EndOperationDelegate
        
        Private onDashboard_RacuniCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Takes the endpoint from application configuration; ClientBase throws here unless the
        ''' configuration declares exactly one endpoint for the ICloudDashboard contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the configured endpoint whose name matches endpointConfigurationName.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named configured endpoint but replaces its address with remoteAddress, given as
        ''' a URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the channel from the given binding and address alone, without reading endpoint
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised from OnDashboard_KontaMjeseciCompleted after a Dashboard_KontaMjeseciAsync call
        ''' ends, whether it succeeded, failed or was cancelled; the Error and Cancelled values of
        ''' the args tell which.
        ''' </summary>
        Public Event Dashboard_KontaMjeseciCompleted As System.EventHandler(Of Dashboard_KontaMjeseciCompletedEventArgs)
        
        Public Event Dashboard_TopKupciDobavljaciCompleted As System.EventHandler(Of Dashboard_TopKupciDobavljaciCompletedEventArgs)
        
        Public Event Dashboard_ToDoListCompleted As System.EventHandler(Of Dashboard_ToDoListCompletedEventArgs)
        
        Public Event Dashboard_RacuniCompleted As System.EventHandler(Of Dashboard_RacuniCompletedEventArgs)
        
        ''' <summary>
        ''' Blocks until the service replies; because sMsg is ByRef, the value the channel writes
        ''' back into it reaches the caller along with the returned DataSet.
        ''' </summary>
        Public Function Dashboard_KontaMjeseci(ByVal FirmaiD As String, ByVal nizKonta As String, ByVal kolikoMjeseci As Integer, ByVal Nacin As Short, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.Dashboard_KontaMjeseci
            Return MyBase.Channel.Dashboard_KontaMjeseci(FirmaiD, nizKonta, kolikoMjeseci, Nacin, sMsg)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking and must be paired with EndDashboard_KontaMjeseci,
        ''' which takes the IAsyncResult returned here. The Advanced attribute hides it from default
        ''' IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDashboard_KontaMjeseci(ByVal FirmaiD As String, ByVal nizKonta As String, ByVal kolikoMjeseci As Integer, ByVal Nacin As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDashboard.ICloudDashboard.BeginDashboard_KontaMjeseci
            Return MyBase.Channel.BeginDashboard_KontaMjeseci(FirmaiD, nizKonta, kolikoMjeseci, Nacin, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by BeginDashboard_KontaMjeseci and blocks if it has not finished
        ''' yet. The service's sMsg output is delivered here through the ByRef parameter, and a
        ''' fault from the call surfaces as an exception from this method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDashboard_KontaMjeseci(ByRef sMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.EndDashboard_KontaMjeseci
            Return MyBase.Channel.EndDashboard_KontaMjeseci(sMsg, result)
        End Function
        
        ''' <summary>
        ''' Begin step for InvokeAsync: inValues is the array built in Dashboard_KontaMjeseciAsync,
        ''' so index 0 is FirmaiD, 1 nizKonta, 2 kolikoMjeseci, 3 Nacin and 4 sMsg. Reordering
        ''' either side would pass values to the wrong parameters or make the Integer and Short
        ''' conversions fail.
        ''' </summary>
        Private Function OnBeginDashboard_KontaMjeseci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaiD As String = CType(inValues(0),String)
            Dim nizKonta As String = CType(inValues(1),String)
            Dim kolikoMjeseci As Integer = CType(inValues(2),Integer)
            Dim Nacin As Short = CType(inValues(3),Short)
            Dim sMsg As String = CType(inValues(4),String)
            ' The ByRef sMsg handed to Begin is only this local, so nothing written into it
            ' reaches the caller; the output arrives in OnEndDashboard_KontaMjeseci instead.
            Return Me.BeginDashboard_KontaMjeseci(FirmaiD, nizKonta, kolikoMjeseci, Nacin, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync: the returned array holds the sMsg output at index 0 and the
        ''' DataSet at index 1, and this array becomes e.Results in
        ''' OnDashboard_KontaMjeseciCompleted.
        ''' </summary>
        Private Function OnEndDashboard_KontaMjeseci(ByVal result As System.IAsyncResult) As Object()
            ' sMsg starts at the default String value, Nothing, and is then overwritten by the
            ' ByRef output of EndDashboard_KontaMjeseci.
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndDashboard_KontaMjeseci(sMsg, result)
            Return New Object() {sMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Runs as the SendOrPostCallback posted by InvokeAsync; state is the
        ''' InvokeAsyncCompletedEventArgs that holds the End step's array, any error, the cancel
        ''' flag and the caller's userState.
        ''' </summary>
        Private Sub OnDashboard_KontaMjeseciCompleted(ByVal state As Object)
            ' Dashboard_KontaMjeseciCompletedEvent is the event's backing delegate; when nothing
            ' is subscribed, the cast and the new args object are skipped.
            If (Not (Me.Dashboard_KontaMjeseciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs)
                RaiseEvent Dashboard_KontaMjeseciCompleted(Me, New Dashboard_KontaMjeseciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call with Nothing as userState; results come only through
        ''' Dashboard_KontaMjeseciCompleted.
        ''' </summary>
        Public Overloads Sub Dashboard_KontaMjeseciAsync(ByVal FirmaiD As String, ByVal nizKonta As String, ByVal kolikoMjeseci As Integer, ByVal Nacin As Short, ByVal sMsg As String)
            Me.Dashboard_KontaMjeseciAsync(FirmaiD, nizKonta, kolikoMjeseci, Nacin, sMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once and reports completion through Dashboard_KontaMjeseciCompleted. sMsg is
        ''' taken ByVal here, so the service's sMsg output must be read from the event results, not
        ''' from this argument. userState comes back unchanged in the event args and can tell
        ''' overlapping calls apart.
        ''' </summary>
        Public Overloads Sub Dashboard_KontaMjeseciAsync(ByVal FirmaiD As String, ByVal nizKonta As String, ByVal kolikoMjeseci As Integer, ByVal Nacin As Short, ByVal sMsg As String, ByVal userState As Object)
            ' Each of the three delegates is created only on first use and kept in its field for
            ' later calls.
            If (Me.onBeginDashboard_KontaMjeseciDelegate Is Nothing) Then
                Me.onBeginDashboard_KontaMjeseciDelegate = AddressOf Me.OnBeginDashboard_KontaMjeseci
            End If
            If (Me.onEndDashboard_KontaMjeseciDelegate Is Nothing) Then
                Me.onEndDashboard_KontaMjeseciDelegate = AddressOf Me.OnEndDashboard_KontaMjeseci
            End If
            If (Me.onDashboard_KontaMjeseciCompletedDelegate Is Nothing) Then
                Me.onDashboard_KontaMjeseciCompletedDelegate = AddressOf Me.OnDashboard_KontaMjeseciCompleted
            End If
            ' The order of this argument array fixes the indexes that
            ' OnBeginDashboard_KontaMjeseci reads.
            MyBase.InvokeAsync(Me.onBeginDashboard_KontaMjeseciDelegate, New Object() {FirmaiD, nizKonta, kolikoMjeseci, Nacin, sMsg}, Me.onEndDashboard_KontaMjeseciDelegate, Me.onDashboard_KontaMjeseciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no output parameters, so the DataSet is the only value returned.
        ''' </summary>
        Public Function Dashboard_TopKupciDobavljaci(ByVal FirmaID As String, ByVal vrsta As Short) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.Dashboard_TopKupciDobavljaci
            Return MyBase.Channel.Dashboard_TopKupciDobavljaci(FirmaID, vrsta)
        End Function
        
        ''' <summary>
        ''' Begin half of the Dashboard_TopKupciDobavljaci pair; pass its IAsyncResult to
        ''' EndDashboard_TopKupciDobavljaci.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDashboard_TopKupciDobavljaci(ByVal FirmaID As String, ByVal vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDashboard.ICloudDashboard.BeginDashboard_TopKupciDobavljaci
            Return MyBase.Channel.BeginDashboard_TopKupciDobavljaci(FirmaID, vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for a call started by BeginDashboard_TopKupciDobavljaci, and throws
        ''' if that call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDashboard_TopKupciDobavljaci(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.EndDashboard_TopKupciDobavljaci
            Return MyBase.Channel.EndDashboard_TopKupciDobavljaci(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and vrsta from index 1, the order
        ''' Dashboard_TopKupciDobavljaciAsync builds them in.
        ''' </summary>
        Private Function OnBeginDashboard_TopKupciDobavljaci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim vrsta As Short = CType(inValues(1),Short)
            Return Me.BeginDashboard_TopKupciDobavljaci(FirmaID, vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef outputs, the result array holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndDashboard_TopKupciDobavljaci(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndDashboard_TopKupciDobavljaci(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Dashboard_TopKupciDobavljaciCompleted from the posted
        ''' InvokeAsyncCompletedEventArgs, and skips the work when no handler is attached.
        ''' </summary>
        Private Sub OnDashboard_TopKupciDobavljaciCompleted(ByVal state As Object)
            If (Not (Me.Dashboard_TopKupciDobavljaciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs)
                RaiseEvent Dashboard_TopKupciDobavljaciCompleted(Me, New Dashboard_TopKupciDobavljaciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Dashboard_TopKupciDobavljaciAsync(ByVal FirmaID As String, ByVal vrsta As Short)
            Me.Dashboard_TopKupciDobavljaciAsync(FirmaID, vrsta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then starts the call through InvokeAsync; the
        ''' array order FirmaID, vrsta must match OnBeginDashboard_TopKupciDobavljaci.
        ''' </summary>
        Public Overloads Sub Dashboard_TopKupciDobavljaciAsync(ByVal FirmaID As String, ByVal vrsta As Short, ByVal userState As Object)
            If (Me.onBeginDashboard_TopKupciDobavljaciDelegate Is Nothing) Then
                Me.onBeginDashboard_TopKupciDobavljaciDelegate = AddressOf Me.OnBeginDashboard_TopKupciDobavljaci
            End If
            If (Me.onEndDashboard_TopKupciDobavljaciDelegate Is Nothing) Then
                Me.onEndDashboard_TopKupciDobavljaciDelegate = AddressOf Me.OnEndDashboard_TopKupciDobavljaci
            End If
            If (Me.onDashboard_TopKupciDobavljaciCompletedDelegate Is Nothing) Then
                Me.onDashboard_TopKupciDobavljaciCompletedDelegate = AddressOf Me.OnDashboard_TopKupciDobavljaciCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDashboard_TopKupciDobavljaciDelegate, New Object() {FirmaID, vrsta}, Me.onEndDashboard_TopKupciDobavljaciDelegate, Me.onDashboard_TopKupciDobavljaciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; the DataSet is its only output.
        ''' </summary>
        Public Function Dashboard_ToDoList(ByVal FirmaID As String, ByVal ZaKoga As String) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.Dashboard_ToDoList
            Return MyBase.Channel.Dashboard_ToDoList(FirmaID, ZaKoga)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDashboard_ToDoList(ByVal FirmaID As String, ByVal ZaKoga As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDashboard.ICloudDashboard.BeginDashboard_ToDoList
            Return MyBase.Channel.BeginDashboard_ToDoList(FirmaID, ZaKoga, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDashboard_ToDoList(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.EndDashboard_ToDoList
            Return MyBase.Channel.EndDashboard_ToDoList(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ZaKoga, matching the array built in
        ''' Dashboard_ToDoListAsync.
        ''' </summary>
        Private Function OnBeginDashboard_ToDoList(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaKoga As String = CType(inValues(1),String)
            Return Me.BeginDashboard_ToDoList(FirmaID, ZaKoga, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the single DataSet at index 0 for the completed event.
        ''' </summary>
        Private Function OnEndDashboard_ToDoList(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndDashboard_ToDoList(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the posted state into Dashboard_ToDoListCompletedEventArgs and raises the event
        ''' only when it has subscribers.
        ''' </summary>
        Private Sub OnDashboard_ToDoListCompleted(ByVal state As Object)
            If (Not (Me.Dashboard_ToDoListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs)
                RaiseEvent Dashboard_ToDoListCompleted(Me, New Dashboard_ToDoListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Dashboard_ToDoListAsync(ByVal FirmaID As String, ByVal ZaKoga As String)
            Me.Dashboard_ToDoListAsync(FirmaID, ZaKoga, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and hands them to InvokeAsync with userState, which
        ''' returns to the caller in the completed event args.
        ''' </summary>
        Public Overloads Sub Dashboard_ToDoListAsync(ByVal FirmaID As String, ByVal ZaKoga As String, ByVal userState As Object)
            If (Me.onBeginDashboard_ToDoListDelegate Is Nothing) Then
                Me.onBeginDashboard_ToDoListDelegate = AddressOf Me.OnBeginDashboard_ToDoList
            End If
            If (Me.onEndDashboard_ToDoListDelegate Is Nothing) Then
                Me.onEndDashboard_ToDoListDelegate = AddressOf Me.OnEndDashboard_ToDoList
            End If
            If (Me.onDashboard_ToDoListCompletedDelegate Is Nothing) Then
                Me.onDashboard_ToDoListCompletedDelegate = AddressOf Me.OnDashboard_ToDoListCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDashboard_ToDoListDelegate, New Object() {FirmaID, ZaKoga}, Me.onEndDashboard_ToDoListDelegate, Me.onDashboard_ToDoListCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only FirmaID.
        ''' </summary>
        Public Function Dashboard_Racuni(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.Dashboard_Racuni
            Return MyBase.Channel.Dashboard_Racuni(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDashboard_Racuni(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDashboard.ICloudDashboard.BeginDashboard_Racuni
            Return MyBase.Channel.BeginDashboard_Racuni(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDashboard_Racuni(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDashboard.ICloudDashboard.EndDashboard_Racuni
            Return MyBase.Channel.EndDashboard_Racuni(result)
        End Function
        
        ''' <summary>
        ''' The argument array has a single element, FirmaID, at index 0.
        ''' </summary>
        Private Function OnBeginDashboard_Racuni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginDashboard_Racuni(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result array holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndDashboard_Racuni(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndDashboard_Racuni(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Dashboard_RacuniCompleted from the posted state, but only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnDashboard_RacuniCompleted(ByVal state As Object)
            If (Not (Me.Dashboard_RacuniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDashboard.ICloudDashboard).InvokeAsyncCompletedEventArgs)
                RaiseEvent Dashboard_RacuniCompleted(Me, New Dashboard_RacuniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Dashboard_RacuniAsync(ByVal FirmaID As String)
            Me.Dashboard_RacuniAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching as the other XxxAsync methods; the one-argument
        ''' overload above passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Dashboard_RacuniAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginDashboard_RacuniDelegate Is Nothing) Then
                Me.onBeginDashboard_RacuniDelegate = AddressOf Me.OnBeginDashboard_Racuni
            End If
            If (Me.onEndDashboard_RacuniDelegate Is Nothing) Then
                Me.onEndDashboard_RacuniDelegate = AddressOf Me.OnEndDashboard_Racuni
            End If
            If (Me.onDashboard_RacuniCompletedDelegate Is Nothing) Then
                Me.onDashboard_RacuniCompletedDelegate = AddressOf Me.OnDashboard_RacuniCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDashboard_RacuniDelegate, New Object() {FirmaID}, Me.onEndDashboard_RacuniDelegate, Me.onDashboard_RacuniCompletedDelegate, userState)
        End Sub
    End Class
    
End Namespace
