' Exposes the task-related operations of the ICloudAlati service contract on the client side. The
' blocking methods and the Begin/End pairs pass straight through to MyBase.Channel. The
' event-based Async methods instead pack their arguments into an object array and hand it to
' ClientBase.InvokeAsync, together with three delegates. InvokeAsync first calls the OnBegin
' delegate, which unpacks the array by position and calls Begin. It then calls the OnEnd delegate,
' which calls End and packs any out-parameter and the return value into a result array, and
' finally the OnCompleted delegate, which raises the matching Completed event. The delegate fields
' are instance state, filled on the first Async call and reused after that, so the array positions
' used for packing and unpacking must stay in step.
Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so the completion of this call
        ''' carries Nothing as its user state and cannot be told apart from other calls by it.
        ''' </summary>
        Public Overloads Sub CRM_PopulateGridKontaktiAsync(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal Slobodni As Short)
            Me.CRM_PopulateGridKontaktiAsync(FirmaID, PartnerID, Jezik, Slobodni, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each of the three delegates is created only when its field is still Nothing and is then
        ''' kept, so later calls reuse the same delegate instances instead of allocating new ones.
        ''' </summary>
        Public Overloads Sub CRM_PopulateGridKontaktiAsync(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal Slobodni As Short, ByVal userState As Object)
            If (Me.onBeginCRM_PopulateGridKontaktiDelegate Is Nothing) Then
                Me.onBeginCRM_PopulateGridKontaktiDelegate = AddressOf Me.OnBeginCRM_PopulateGridKontakti
            End If
            If (Me.onEndCRM_PopulateGridKontaktiDelegate Is Nothing) Then
                Me.onEndCRM_PopulateGridKontaktiDelegate = AddressOf Me.OnEndCRM_PopulateGridKontakti
            End If
            If (Me.onCRM_PopulateGridKontaktiCompletedDelegate Is Nothing) Then
                Me.onCRM_PopulateGridKontaktiCompletedDelegate = AddressOf Me.OnCRM_PopulateGridKontaktiCompleted
            End If
            ' The positions in this array (FirmaID, PartnerID, Jezik, Slobodni) are exactly what
            ' the begin delegate receives as inValues. InvokeAsync returns without waiting, and
            ' the outcome arrives later through the completed delegate.
            Me.InvokeAsync(Me.onBeginCRM_PopulateGridKontaktiDelegate, New Object() {FirmaID, PartnerID, Jezik, Slobodni}, Me.onEndCRM_PopulateGridKontaktiDelegate, Me.onCRM_PopulateGridKontaktiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. sMessage is ByRef, so its current value goes out with
        ''' the request and the reply's message text replaces it when the call returns.
        ''' </summary>
        Public Function CRM_PopulateGridTasks(ByVal FirmaID As String, ByVal Partner_PraznoSveMoje As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_PopulateGridTasks
            Return MyBase.Channel.CRM_PopulateGridTasks(FirmaID, Partner_PraznoSveMoje, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The callback runs when the reply arrives, and
        ''' asyncState comes back on the returned IAsyncResult. The Advanced setting hides this
        ''' member from ordinary IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_PopulateGridTasks(ByVal FirmaID As String, ByVal Partner_PraznoSveMoje As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_PopulateGridTasks
            Return MyBase.Channel.BeginCRM_PopulateGridTasks(FirmaID, Partner_PraznoSveMoje, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginCRM_PopulateGridTasks. It waits if the call is
        ''' still running, throws any fault the call produced, and writes the returned message into
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_PopulateGridTasks(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_PopulateGridTasks
            Return MyBase.Channel.EndCRM_PopulateGridTasks(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks by position the array built in CRM_PopulateGridTasksAsync: 0 FirmaID, 1
        ''' Partner_PraznoSveMoje, 2 Jezik, 3 sMessage. sMessage is copied into a local, so anything
        ''' written back to the ByRef argument stays here and never reaches the Async caller.
        ''' </summary>
        Private Function OnBeginCRM_PopulateGridTasks(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner_PraznoSveMoje As String = CType(inValues(1),String)
            Dim Jezik As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginCRM_PopulateGridTasks(FirmaID, Partner_PraznoSveMoje, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts at the String default from GetDefaultValueForInitialization and is then
        ''' overwritten by End. The result array puts sMessage at index 0 and the DataSet at index
        ''' 1, and this order is what arrives as Results in the completion.
        ''' </summary>
        Private Function OnEndCRM_PopulateGridTasks(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndCRM_PopulateGridTasks(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' state is the InvokeAsyncCompletedEventArgs built by InvokeAsync. The test on the event's
        ''' hidden backing field avoids building event args when no handler is attached. Results,
        ''' Error, Cancelled and UserState are copied over unchanged, so an exception thrown by End
        ''' reaches handlers as a set Error, not as an exception thrown here.
        ''' </summary>
        Private Sub OnCRM_PopulateGridTasksCompleted(ByVal state As Object)
            If (Not (Me.CRM_PopulateGridTasksCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_PopulateGridTasksCompleted(Me, New CRM_PopulateGridTasksCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. This form takes sMessage by value, so the updated message
        ''' is available only from the completion results, never in the caller's variable.
        ''' </summary>
        Public Overloads Sub CRM_PopulateGridTasksAsync(ByVal FirmaID As String, ByVal Partner_PraznoSveMoje As String, ByVal Jezik As String, ByVal sMessage As String)
            Me.CRM_PopulateGridTasksAsync(FirmaID, Partner_PraznoSveMoje, Jezik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the begin, end and completed delegates for this operation on first use, then
        ''' starts the call. The method returns before the service replies.
        ''' </summary>
        Public Overloads Sub CRM_PopulateGridTasksAsync(ByVal FirmaID As String, ByVal Partner_PraznoSveMoje As String, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCRM_PopulateGridTasksDelegate Is Nothing) Then
                Me.onBeginCRM_PopulateGridTasksDelegate = AddressOf Me.OnBeginCRM_PopulateGridTasks
            End If
            If (Me.onEndCRM_PopulateGridTasksDelegate Is Nothing) Then
                Me.onEndCRM_PopulateGridTasksDelegate = AddressOf Me.OnEndCRM_PopulateGridTasks
            End If
            If (Me.onCRM_PopulateGridTasksCompletedDelegate Is Nothing) Then
                Me.onCRM_PopulateGridTasksCompletedDelegate = AddressOf Me.OnCRM_PopulateGridTasksCompleted
            End If
            ' Example: CRM_PopulateGridTasksAsync("F1", "P1", "hr", Nothing) builds {"F1", "P1",
            ' "hr", Nothing}. OnBeginCRM_PopulateGridTasks then reads this back as FirmaID "F1",
            ' Partner_PraznoSveMoje "P1", Jezik "hr" and sMessage Nothing.
            Me.InvokeAsync(Me.onBeginCRM_PopulateGridTasksDelegate, New Object() {FirmaID, Partner_PraznoSveMoje, Jezik, sMessage}, Me.onEndCRM_PopulateGridTasksDelegate, Me.onCRM_PopulateGridTasksCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no ByRef parameter, so the returned DataSet is the only output.
        ''' </summary>
        Public Function CRM_GetVrstaDS(ByVal FirmaID As String, ByVal Tip As Short, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_GetVrstaDS
            Return MyBase.Channel.CRM_GetVrstaDS(FirmaID, Tip, Jezik)
        End Function
        
        ''' <summary>
        ''' Tip is passed as a Short, matching the contract signature. callback and asyncState go to
        ''' the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_GetVrstaDS(ByVal FirmaID As String, ByVal Tip As Short, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_GetVrstaDS
            Return MyBase.Channel.BeginCRM_GetVrstaDS(FirmaID, Tip, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginCRM_GetVrstaDS. Any error from the call is raised here
        ''' as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_GetVrstaDS(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_GetVrstaDS
            Return MyBase.Channel.EndCRM_GetVrstaDS(result)
        End Function
        
        ''' <summary>
        ''' Example: for {"F1", 2S, "hr"}, index 0 gives FirmaID "F1", index 1 is converted to Tip
        ''' 2, and index 2 gives Jezik "hr". CType converts rather than only unboxing, so a boxed
        ''' Integer at index 1 also works if it fits in a Short; otherwise the conversion throws.
        ''' </summary>
        Private Function OnBeginCRM_GetVrstaDS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Tip As Short = CType(inValues(1),Short)
            Dim Jezik As String = CType(inValues(2),String)
            Return Me.BeginCRM_GetVrstaDS(FirmaID, Tip, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no out parameter, the result array holds only the DataSet, at index 0. The
        ''' message-returning operations in this class shift their return value to index 1 instead.
        ''' </summary>
        Private Function OnEndCRM_GetVrstaDS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCRM_GetVrstaDS(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the InvokeAsync outcome in CRM_GetVrstaDSCompletedEventArgs and raises the event,
        ''' but only when at least one handler is attached.
        ''' </summary>
        Private Sub OnCRM_GetVrstaDSCompleted(ByVal state As Object)
            If (Not (Me.CRM_GetVrstaDSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_GetVrstaDSCompleted(Me, New CRM_GetVrstaDSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as the user state for the completion.
        ''' </summary>
        Public Overloads Sub CRM_GetVrstaDSAsync(ByVal FirmaID As String, ByVal Tip As Short, ByVal Jezik As String)
            Me.CRM_GetVrstaDSAsync(FirmaID, Tip, Jezik, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the three delegates for this operation, then starts the call without
        ''' waiting for the reply.
        ''' </summary>
        Public Overloads Sub CRM_GetVrstaDSAsync(ByVal FirmaID As String, ByVal Tip As Short, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginCRM_GetVrstaDSDelegate Is Nothing) Then
                Me.onBeginCRM_GetVrstaDSDelegate = AddressOf Me.OnBeginCRM_GetVrstaDS
            End If
            If (Me.onEndCRM_GetVrstaDSDelegate Is Nothing) Then
                Me.onEndCRM_GetVrstaDSDelegate = AddressOf Me.OnEndCRM_GetVrstaDS
            End If
            If (Me.onCRM_GetVrstaDSCompletedDelegate Is Nothing) Then
                Me.onCRM_GetVrstaDSCompletedDelegate = AddressOf Me.OnCRM_GetVrstaDSCompleted
            End If
            ' The array has three entries, one for each of the three indices that
            ' OnBeginCRM_GetVrstaDS reads. Adding a parameter means changing both places in the
            ' same order.
            Me.InvokeAsync(Me.onBeginCRM_GetVrstaDSDelegate, New Object() {FirmaID, Tip, Jezik}, Me.onEndCRM_GetVrstaDSDelegate, Me.onCRM_GetVrstaDSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives. Odgovor is sent with its current value and replaced by
        ''' the service's value when the call returns.
        ''' </summary>
        Public Function CRM_LoadFields(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_LoadFields
            Return MyBase.Channel.CRM_LoadFields(FirmaID, ID, UserID, Odgovor)
        End Function
        
        ''' <summary>
        ''' Forwards to the channel's begin method. The ByRef Odgovor is passed along together with
        ''' callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_LoadFields(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_LoadFields
            Return MyBase.Channel.BeginCRM_LoadFields(FirmaID, ID, UserID, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult from BeginCRM_LoadFields. It fills Odgovor from the reply
        ''' and throws any fault from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_LoadFields(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_LoadFields
            Return MyBase.Channel.EndCRM_LoadFields(Odgovor, result)
        End Function
        
        ''' <summary>
        ''' Index 1 is converted to the Integer ID. Index 3 is the initial Odgovor, held in a local
        ''' so the Async caller's value never changes.
        ''' </summary>
        Private Function OnBeginCRM_LoadFields(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim UserID As String = CType(inValues(2),String)
            Dim Odgovor As String = CType(inValues(3),String)
            Return Me.BeginCRM_LoadFields(FirmaID, ID, UserID, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Odgovor goes at index 0 and the DataSet at index 1, the same layout that the sMessage
        ''' operations use.
        ''' </summary>
        Private Function OnEndCRM_LoadFields(ByVal result As System.IAsyncResult) As Object()
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndCRM_LoadFields(Odgovor, result)
            Return New Object() {Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises CRM_LoadFieldsCompleted with the results array, any error, the cancel flag and
        ''' the user state from InvokeAsync.
        ''' </summary>
        Private Sub OnCRM_LoadFieldsCompleted(ByVal state As Object)
            If (Not (Me.CRM_LoadFieldsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_LoadFieldsCompleted(Me, New CRM_LoadFieldsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Odgovor is taken by value here, unlike in the blocking
        ''' form.
        ''' </summary>
        Public Overloads Sub CRM_LoadFieldsAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByVal Odgovor As String)
            Me.CRM_LoadFieldsAsync(FirmaID, ID, UserID, Odgovor, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates for this operation and keeps them for later calls.
        ''' </summary>
        Public Overloads Sub CRM_LoadFieldsAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByVal Odgovor As String, ByVal userState As Object)
            If (Me.onBeginCRM_LoadFieldsDelegate Is Nothing) Then
                Me.onBeginCRM_LoadFieldsDelegate = AddressOf Me.OnBeginCRM_LoadFields
            End If
            If (Me.onEndCRM_LoadFieldsDelegate Is Nothing) Then
                Me.onEndCRM_LoadFieldsDelegate = AddressOf Me.OnEndCRM_LoadFields
            End If
            If (Me.onCRM_LoadFieldsCompletedDelegate Is Nothing) Then
                Me.onCRM_LoadFieldsCompletedDelegate = AddressOf Me.OnCRM_LoadFieldsCompleted
            End If
            ' Packs the values in the order FirmaID, ID, UserID, Odgovor, which is the order
            ' OnBeginCRM_LoadFields reads them back.
            Me.InvokeAsync(Me.onBeginCRM_LoadFieldsDelegate, New Object() {FirmaID, ID, UserID, Odgovor}, Me.onEndCRM_LoadFieldsDelegate, Me.onCRM_LoadFieldsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same parameters and result shape as CRM_LoadFields, but it is a separate
        ''' contract operation with its own delegates and its own completion event.
        ''' </summary>
        Public Function CRM_LoadFields2(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_LoadFields2
            Return MyBase.Channel.CRM_LoadFields2(FirmaID, ID, UserID, Odgovor)
        End Function
        
        ''' <summary>
        ''' Passes the arguments straight to the channel's begin method for the second load-fields
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_LoadFields2(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_LoadFields2
            Return MyBase.Channel.BeginCRM_LoadFields2(FirmaID, ID, UserID, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginCRM_LoadFields2, returning the DataSet and filling
        ''' Odgovor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_LoadFields2(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_LoadFields2
            Return MyBase.Channel.EndCRM_LoadFields2(Odgovor, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four positions: 0 FirmaID, 1 ID as Integer, 2 UserID, 3 Odgovor.
        ''' </summary>
        Private Function OnBeginCRM_LoadFields2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim UserID As String = CType(inValues(2),String)
            Dim Odgovor As String = CType(inValues(3),String)
            Return Me.BeginCRM_LoadFields2(FirmaID, ID, UserID, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Odgovor starts at the String default and is filled by End. The result array is then
        ''' Odgovor at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndCRM_LoadFields2(ByVal result As System.IAsyncResult) As Object()
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndCRM_LoadFields2(Odgovor, result)
            Return New Object() {Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the InvokeAsync outcome to handlers through CRM_LoadFields2CompletedEventArgs.
        ''' </summary>
        Private Sub OnCRM_LoadFields2Completed(ByVal state As Object)
            If (Not (Me.CRM_LoadFields2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_LoadFields2Completed(Me, New CRM_LoadFields2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub CRM_LoadFields2Async(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByVal Odgovor As String)
            Me.CRM_LoadFields2Async(FirmaID, ID, UserID, Odgovor, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the LoadFields2 delegate fields, which are kept separate from those of
        ''' CRM_LoadFields, so the two operations never share handlers.
        ''' </summary>
        Public Overloads Sub CRM_LoadFields2Async(ByVal FirmaID As String, ByVal ID As Integer, ByVal UserID As String, ByVal Odgovor As String, ByVal userState As Object)
            If (Me.onBeginCRM_LoadFields2Delegate Is Nothing) Then
                Me.onBeginCRM_LoadFields2Delegate = AddressOf Me.OnBeginCRM_LoadFields2
            End If
            If (Me.onEndCRM_LoadFields2Delegate Is Nothing) Then
                Me.onEndCRM_LoadFields2Delegate = AddressOf Me.OnEndCRM_LoadFields2
            End If
            If (Me.onCRM_LoadFields2CompletedDelegate Is Nothing) Then
                Me.onCRM_LoadFields2CompletedDelegate = AddressOf Me.OnCRM_LoadFields2Completed
            End If
            ' The array order must match the indices read in OnBeginCRM_LoadFields2.
            Me.InvokeAsync(Me.onBeginCRM_LoadFields2Delegate, New Object() {FirmaID, ID, UserID, Odgovor}, Me.onEndCRM_LoadFields2Delegate, Me.onCRM_LoadFields2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet together with isNew and Tip, and returns the Integer produced by
        ''' the service. sMessage carries the service's message back to the caller.
        ''' </summary>
        Public Function CRM_SnimiTask(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal Tip As Integer, ByRef sMessage As String) As Integer Implements LineWin.CloudAlati.ICloudAlati.CRM_SnimiTask
            Return MyBase.Channel.CRM_SnimiTask(FirmaID, isNew, DS, Tip, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the save without blocking. The DataSet reference is passed to the channel as
        ''' given.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_SnimiTask(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal Tip As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_SnimiTask
            Return MyBase.Channel.BeginCRM_SnimiTask(FirmaID, isNew, DS, Tip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer result of the save and fills sMessage. Any fault from the call is
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_SnimiTask(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudAlati.ICloudAlati.EndCRM_SnimiTask
            Return MyBase.Channel.EndCRM_SnimiTask(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads five positions: 1 is converted to Boolean isNew, 2 is cast to DataSet, 3 is
        ''' converted to Integer Tip, and 4 is the initial sMessage. The DataSet reference passes
        ''' through the array unchanged.
        ''' </summary>
        Private Function OnBeginCRM_SnimiTask(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim Tip As Integer = CType(inValues(3),Integer)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginCRM_SnimiTask(FirmaID, isNew, DS, Tip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' retVal is an Integer, so it is boxed into the result array at index 1, after sMessage at
        ''' index 0. Reading it back requires a conversion from Object to Integer.
        ''' </summary>
        Private Function OnEndCRM_SnimiTask(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndCRM_SnimiTask(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises CRM_SnimiTaskCompleted only when a handler is attached, copying Error, Cancelled
        ''' and UserState along with Results.
        ''' </summary>
        Private Sub OnCRM_SnimiTaskCompleted(ByVal state As Object)
            If (Not (Me.CRM_SnimiTaskCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_SnimiTaskCompleted(Me, New CRM_SnimiTaskCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. sMessage is taken by value, so the returned message is
        ''' available only in the completion results.
        ''' </summary>
        Public Overloads Sub CRM_SnimiTaskAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal Tip As Integer, ByVal sMessage As String)
            Me.CRM_SnimiTaskAsync(FirmaID, isNew, DS, Tip, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the save operation's begin, end and completed delegates before starting the
        ''' call.
        ''' </summary>
        Public Overloads Sub CRM_SnimiTaskAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DS As System.Data.DataSet, ByVal Tip As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCRM_SnimiTaskDelegate Is Nothing) Then
                Me.onBeginCRM_SnimiTaskDelegate = AddressOf Me.OnBeginCRM_SnimiTask
            End If
            If (Me.onEndCRM_SnimiTaskDelegate Is Nothing) Then
                Me.onEndCRM_SnimiTaskDelegate = AddressOf Me.OnEndCRM_SnimiTask
            End If
            If (Me.onCRM_SnimiTaskCompletedDelegate Is Nothing) Then
                Me.onCRM_SnimiTaskCompletedDelegate = AddressOf Me.OnCRM_SnimiTaskCompleted
            End If
            ' Example: CRM_SnimiTaskAsync("F1", True, ds, 3, Nothing) packs {"F1", True, ds, 3,
            ' Nothing}. These come back in OnBeginCRM_SnimiTask as isNew True, DS ds and Tip 3.
            Me.InvokeAsync(Me.onBeginCRM_SnimiTaskDelegate, New Object() {FirmaID, isNew, DS, Tip, sMessage}, Me.onEndCRM_SnimiTaskDelegate, Me.onCRM_SnimiTaskCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the ID, status and response text as plain values and returns a String. There is no
        ''' ByRef parameter, so the returned String is the only output.
        ''' </summary>
        Public Function CRM_SnimiTask2(ByVal FirmaID As String, ByVal CRM_ID As Integer, ByVal CRM_STATUS As Integer, ByVal CRM_ODGOVOR As String) As String Implements LineWin.CloudAlati.ICloudAlati.CRM_SnimiTask2
            Return MyBase.Channel.CRM_SnimiTask2(FirmaID, CRM_ID, CRM_STATUS, CRM_ODGOVOR)
        End Function
        
        ''' <summary>
        ''' Passes the four values and the callback state straight to the channel's begin method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_SnimiTask2(ByVal FirmaID As String, ByVal CRM_ID As Integer, ByVal CRM_STATUS As Integer, ByVal CRM_ODGOVOR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_SnimiTask2
            Return MyBase.Channel.BeginCRM_SnimiTask2(FirmaID, CRM_ID, CRM_STATUS, CRM_ODGOVOR, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String produced by the call and throws any fault from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_SnimiTask2(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndCRM_SnimiTask2
            Return MyBase.Channel.EndCRM_SnimiTask2(result)
        End Function
        
        ''' <summary>
        ''' Index 1 becomes CRM_ID and index 2 becomes CRM_STATUS, both converted to Integer. Index
        ''' 3 is the CRM_ODGOVOR text.
        ''' </summary>
        Private Function OnBeginCRM_SnimiTask2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim CRM_ID As Integer = CType(inValues(1),Integer)
            Dim CRM_STATUS As Integer = CType(inValues(2),Integer)
            Dim CRM_ODGOVOR As String = CType(inValues(3),String)
            Return Me.BeginCRM_SnimiTask2(FirmaID, CRM_ID, CRM_STATUS, CRM_ODGOVOR, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds a one-entry result array holding the returned String at index 0, because this
        ''' operation has no out parameter.
        ''' </summary>
        Private Function OnEndCRM_SnimiTask2(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCRM_SnimiTask2(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Wraps Results, Error, Cancelled and UserState in CRM_SnimiTask2CompletedEventArgs for
        ''' the handlers.
        ''' </summary>
        Private Sub OnCRM_SnimiTask2Completed(ByVal state As Object)
            If (Not (Me.CRM_SnimiTask2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_SnimiTask2Completed(Me, New CRM_SnimiTask2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as the user state.
        ''' </summary>
        Public Overloads Sub CRM_SnimiTask2Async(ByVal FirmaID As String, ByVal CRM_ID As Integer, ByVal CRM_STATUS As Integer, ByVal CRM_ODGOVOR As String)
            Me.CRM_SnimiTask2Async(FirmaID, CRM_ID, CRM_STATUS, CRM_ODGOVOR, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates for this operation and reuses them on later calls.
        ''' </summary>
        Public Overloads Sub CRM_SnimiTask2Async(ByVal FirmaID As String, ByVal CRM_ID As Integer, ByVal CRM_STATUS As Integer, ByVal CRM_ODGOVOR As String, ByVal userState As Object)
            If (Me.onBeginCRM_SnimiTask2Delegate Is Nothing) Then
                Me.onBeginCRM_SnimiTask2Delegate = AddressOf Me.OnBeginCRM_SnimiTask2
            End If
            If (Me.onEndCRM_SnimiTask2Delegate Is Nothing) Then
                Me.onEndCRM_SnimiTask2Delegate = AddressOf Me.OnEndCRM_SnimiTask2
            End If
            If (Me.onCRM_SnimiTask2CompletedDelegate Is Nothing) Then
                Me.onCRM_SnimiTask2CompletedDelegate = AddressOf Me.OnCRM_SnimiTask2Completed
            End If
            ' Packs CRM_ID and CRM_STATUS as boxed Integers at indices 1 and 2, matching how
            ' OnBeginCRM_SnimiTask2 converts them back.
            Me.InvokeAsync(Me.onBeginCRM_SnimiTask2Delegate, New Object() {FirmaID, CRM_ID, CRM_STATUS, CRM_ODGOVOR}, Me.onEndCRM_SnimiTask2Delegate, Me.onCRM_SnimiTask2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks for a single task row, returned as a DataSet. sMessage goes out with its current
        ''' value and comes back with the service's text.
        ''' </summary>
        Public Function CRM_TaskGetRow(ByVal FirmaID As String, ByVal ID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_TaskGetRow
            Return MyBase.Channel.CRM_TaskGetRow(FirmaID, ID, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the row fetch without blocking. The ByRef sMessage is passed to the channel as
        ''' is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_TaskGetRow(ByVal FirmaID As String, ByVal ID As Integer, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_TaskGetRow
            Return MyBase.Channel.BeginCRM_TaskGetRow(FirmaID, ID, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginCRM_TaskGetRow, fills sMessage, returns the DataSet and
        ''' throws any fault from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_TaskGetRow(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_TaskGetRow
            Return MyBase.Channel.EndCRM_TaskGetRow(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Positions are 0 FirmaID, 1 ID as Integer, 2 Jezik and 3 sMessage, the same order used by
        ''' CRM_TaskGetRowAsync.
        ''' </summary>
        Private Function OnBeginCRM_TaskGetRow(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim Jezik As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginCRM_TaskGetRow(FirmaID, ID, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts at the String default and is overwritten by End. It is placed at index 0
        ''' of the result array, with the DataSet at index 1.
        ''' </summary>
        Private Function OnEndCRM_TaskGetRow(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndCRM_TaskGetRow(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises CRM_TaskGetRowCompleted only when a handler is attached, passing the InvokeAsync
        ''' outcome through unchanged.
        ''' </summary>
        Private Sub OnCRM_TaskGetRowCompleted(ByVal state As Object)
            If (Not (Me.CRM_TaskGetRowCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_TaskGetRowCompleted(Me, New CRM_TaskGetRowCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. sMessage is taken by value in this form.
        ''' </summary>
        Public Overloads Sub CRM_TaskGetRowAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Jezik As String, ByVal sMessage As String)
            Me.CRM_TaskGetRowAsync(FirmaID, ID, Jezik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the row-fetch delegates and keeps them in their fields for later calls.
        ''' </summary>
        Public Overloads Sub CRM_TaskGetRowAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCRM_TaskGetRowDelegate Is Nothing) Then
                Me.onBeginCRM_TaskGetRowDelegate = AddressOf Me.OnBeginCRM_TaskGetRow
            End If
            If (Me.onEndCRM_TaskGetRowDelegate Is Nothing) Then
                Me.onEndCRM_TaskGetRowDelegate = AddressOf Me.OnEndCRM_TaskGetRow
            End If
            If (Me.onCRM_TaskGetRowCompletedDelegate Is Nothing) Then
                Me.onCRM_TaskGetRowCompletedDelegate = AddressOf Me.OnCRM_TaskGetRowCompleted
            End If
            ' Example: CRM_TaskGetRowAsync("F1", 42, "hr", Nothing) packs {"F1", 42, "hr",
            ' Nothing}, which OnBeginCRM_TaskGetRow reads back as ID 42.
            Me.InvokeAsync(Me.onBeginCRM_TaskGetRowDelegate, New Object() {FirmaID, ID, Jezik, sMessage}, Me.onEndCRM_TaskGetRowDelegate, Me.onCRM_TaskGetRowCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the delete call finishes. There is no return value, so a fault thrown by
        ''' the channel is the only sign of failure.
        ''' </summary>
        Public Sub CRM_BrisiTask(ByVal FirmaID As String, ByVal ID As Integer) Implements LineWin.CloudAlati.ICloudAlati.CRM_BrisiTask
            MyBase.Channel.CRM_BrisiTask(FirmaID, ID)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking. Only FirmaID and ID are sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_BrisiTask(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_BrisiTask
            Return MyBase.Channel.BeginCRM_BrisiTask(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the delete and throws any fault it produced. There is nothing to return.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Sub EndCRM_BrisiTask(ByVal result As System.IAsyncResult) Implements LineWin.CloudAlati.ICloudAlati.EndCRM_BrisiTask
            MyBase.Channel.EndCRM_BrisiTask(result)
        End Sub
        
        ''' <summary>
        ''' Reads index 0 as FirmaID and index 1 as the Integer ID.
        ''' </summary>
        Private Function OnBeginCRM_BrisiTask(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCRM_BrisiTask(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End so the call is completed and any error is raised, then returns Nothing because
        ''' the operation has no output.
        ''' </summary>
        Private Function OnEndCRM_BrisiTask(ByVal result As System.IAsyncResult) As Object()
            Me.EndCRM_BrisiTask(result)
            Return Nothing
        End Function
        
    End Class

End Namespace
