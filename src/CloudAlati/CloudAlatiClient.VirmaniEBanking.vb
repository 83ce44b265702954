' Exposes a set of remote operations that each return a byte array, offering them in up to three
' forms: a blocking call through the channel, a Begin/End pair, and an event-based Async method.
' Each Async method gives ClientBase.InvokeAsync three delegates. The first is an OnBegin adapter
' that unpacks an Object array of inputs and starts the call. The second is an OnEnd adapter that
' finishes the call and packs its outputs into an Object array. The third is an OnCompleted
' handler that turns the base class's event args into an operation-specific Completed event. The
' delegate fields are filled on first use and reused for the life of the client, and a ByRef
' string comes back as the first result, ahead of the byte array.
Namespace CloudAlati

    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati

        ''' <summary>
        ''' Begin adapter handed to InvokeAsync. inValues is exactly the array built in
        ''' Virmani_eBanking_HypoAsync, so index 0 is FirmaID and index 1 is sMessage. Changing the
        ''' order on either side breaks these casts.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_Hypo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim sMessage As String = CType(inValues(1), String)
            ' sMessage is passed to the Begin method by reference, but any change to this local is
            ' discarded when the adapter returns. The string the service sends back is collected
            ' later, in OnEndVirmani_eBanking_Hypo.
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_Hypo(FirmaID, sMessage, callback, asyncState)
            Return result
        End Function

        Private Function OnEndVirmani_eBanking_Hypo(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, so sMessage starts as
            ' Nothing. The End call below overwrites it through its ByRef parameter with the
            ' string the service returned.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' If the remote call failed, End throws here. InvokeAsync catches the exception and
            ' reports it through the Error property of the completion args, so it does not escape
            ' to the caller.
            Dim retVal As Byte() = Me.EndVirmani_eBanking_Hypo(sMessage, result)
            ' Results are ordered with the out-value first and the return value second: index 0
            ' holds the returned sMessage and index 1 the byte array. This array reaches the
            ' Completed event args unchanged as e.Results.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnVirmani_eBanking_HypoCompleted(ByVal state As Object)
            ' Virmani_eBanking_HypoCompletedEvent is the hidden backing field VB creates for the
            ' event. Testing it for Nothing skips the cast and the event-args allocation when no
            ' handler is attached.
            If (Not (Me.Virmani_eBanking_HypoCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its own InvokeAsyncCompletedEventArgs as the state for the
                ' completion delegate, which is why this cast holds for calls routed here.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args type. The base class posts this callback through the synchronization
                ' context captured when the Async call began, so on a UI thread the handlers run
                ' on that thread.
                RaiseEvent Virmani_eBanking_HypoCompleted(Me, New Virmani_eBanking_HypoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Because of that, a handler cannot
        ''' tell two overlapping Hypo calls apart.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_HypoAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Virmani_eBanking_HypoAsync(FirmaID, sMessage, Nothing)
        End Sub

        Public Overloads Sub Virmani_eBanking_HypoAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created only on the first Async call for this client and
            ' then kept in fields. Later calls reuse the same delegate objects instead of
            ' allocating new ones.
            If (Me.onBeginVirmani_eBanking_HypoDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_HypoDelegate = AddressOf Me.OnBeginVirmani_eBanking_Hypo
            End If
            If (Me.onEndVirmani_eBanking_HypoDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_HypoDelegate = AddressOf Me.OnEndVirmani_eBanking_Hypo
            End If
            If (Me.onVirmani_eBanking_HypoCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_HypoCompletedDelegate = AddressOf Me.OnVirmani_eBanking_HypoCompleted
            End If
            ' Returns at once. InvokeAsync runs the Begin adapter with the packed inputs, runs the
            ' End adapter when the reply arrives, and then runs the completion handler with
            ' userState attached. The order FirmaID, sMessage must match the indexes read in
            ' OnBeginVirmani_eBanking_Hypo.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_HypoDelegate, New Object() {FirmaID, sMessage}, Me.onEndVirmani_eBanking_HypoDelegate, Me.onVirmani_eBanking_HypoCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call made directly on the channel. sMessage is sent with the request and, when
        ''' the call returns, is replaced by the string the service sends back; the byte array is
        ''' the function result.
        ''' </summary>
        Public Function Virmani_eBanking_Raiffeisen(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_Raiffeisen
            Return MyBase.Channel.Virmani_eBanking_Raiffeisen(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' The Advanced attribute hides this method from IntelliSense under default settings, so
        ''' callers are steered to Virmani_eBanking_RaiffeisenAsync. The ByRef sMessage here carries
        ''' only the request value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eBanking_Raiffeisen(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_Raiffeisen
            Return MyBase.Channel.BeginVirmani_eBanking_Raiffeisen(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. Afterwards sMessage
        ''' holds the string the service returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eBanking_Raiffeisen(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_Raiffeisen
            Return MyBase.Channel.EndVirmani_eBanking_Raiffeisen(sMessage, result)
        End Function

        ''' <summary>
        ''' Unpacks the same two-element layout as the Hypo adapter: FirmaID at index 0 and sMessage
        ''' at index 1, both cast back from Object.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_Raiffeisen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim sMessage As String = CType(inValues(1), String)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_Raiffeisen(FirmaID, sMessage, callback, asyncState)
            Return result
        End Function

        ''' <summary>
        ''' The result layout matches the Hypo case: the returned message first, then the byte
        ''' array.
        ''' </summary>
        Private Function OnEndVirmani_eBanking_Raiffeisen(ByVal result As System.IAsyncResult) As Object()
            ' Placeholder that End fills. A handler reading e.Results(0) gets the service's
            ' string, not the one originally passed to the Async method.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Byte() = Me.EndVirmani_eBanking_Raiffeisen(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnVirmani_eBanking_RaiffeisenCompleted(ByVal state As Object)
            ' Skips building the args when nothing is subscribed to
            ' Virmani_eBanking_RaiffeisenCompleted.
            If (Not (Me.Virmani_eBanking_RaiffeisenCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_RaiffeisenCompleted(Me, New Virmani_eBanking_RaiffeisenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_RaiffeisenAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Virmani_eBanking_RaiffeisenAsync(FirmaID, sMessage, Nothing)
        End Sub

        Public Overloads Sub Virmani_eBanking_RaiffeisenAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate is created once per client instance, and later Raiffeisen calls reuse
            ' it.
            If (Me.onBeginVirmani_eBanking_RaiffeisenDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_RaiffeisenDelegate = AddressOf Me.OnBeginVirmani_eBanking_Raiffeisen
            End If
            If (Me.onEndVirmani_eBanking_RaiffeisenDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_RaiffeisenDelegate = AddressOf Me.OnEndVirmani_eBanking_Raiffeisen
            End If
            If (Me.onVirmani_eBanking_RaiffeisenCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_RaiffeisenCompletedDelegate = AddressOf Me.OnVirmani_eBanking_RaiffeisenCompleted
            End If
            ' The inputs array holds two elements in the order the Raiffeisen Begin adapter
            ' expects.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_RaiffeisenDelegate, New Object() {FirmaID, sMessage}, Me.onEndVirmani_eBanking_RaiffeisenDelegate, Me.onVirmani_eBanking_RaiffeisenCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Takes only FirmaID and has no ByRef string, so the reply consists only of the byte
        ''' array.
        ''' </summary>
        Public Function Virmani_eBanking_Intesa(ByVal FirmaID As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_Intesa
            Return MyBase.Channel.Virmani_eBanking_Intesa(FirmaID)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced attribute; callers normally use
        ''' Virmani_eBanking_IntesaAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eBanking_Intesa(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_Intesa
            Return MyBase.Channel.BeginVirmani_eBanking_Intesa(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eBanking_Intesa(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_Intesa
            Return MyBase.Channel.EndVirmani_eBanking_Intesa(result)
        End Function

        ''' <summary>
        ''' Reads a single element, index 0, which matches the one-item array built in
        ''' Virmani_eBanking_IntesaAsync.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_Intesa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_Intesa(FirmaID, callback, asyncState)
            Return result
        End Function

        ''' <summary>
        ''' With no ByRef parameter there is nothing to initialise before End.
        ''' </summary>
        Private Function OnEndVirmani_eBanking_Intesa(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndVirmani_eBanking_Intesa(result)
            ' The results array has one entry, so e.Results(0) is the byte array, not index 1 as
            ' in the operations that return a message.
            Return New Object() {retVal}
        End Function

        Private Sub OnVirmani_eBanking_IntesaCompleted(ByVal state As Object)
            ' Skips building the args when no handler is attached to
            ' Virmani_eBanking_IntesaCompleted.
            If (Not (Me.Virmani_eBanking_IntesaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_IntesaCompleted(Me, New Virmani_eBanking_IntesaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_IntesaAsync(ByVal FirmaID As String)
            Me.Virmani_eBanking_IntesaAsync(FirmaID, Nothing)
        End Sub

        Public Overloads Sub Virmani_eBanking_IntesaAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' The delegate fields are filled lazily on the first Intesa Async call and reused
            ' afterwards.
            If (Me.onBeginVirmani_eBanking_IntesaDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_IntesaDelegate = AddressOf Me.OnBeginVirmani_eBanking_Intesa
            End If
            If (Me.onEndVirmani_eBanking_IntesaDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_IntesaDelegate = AddressOf Me.OnEndVirmani_eBanking_Intesa
            End If
            If (Me.onVirmani_eBanking_IntesaCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_IntesaCompletedDelegate = AddressOf Me.OnVirmani_eBanking_IntesaCompleted
            End If
            ' One-element inputs array, mirroring the single cast in
            ' OnBeginVirmani_eBanking_Intesa.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_IntesaDelegate, New Object() {FirmaID}, Me.onEndVirmani_eBanking_IntesaDelegate, Me.onVirmani_eBanking_IntesaCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' CheckSum is a Short that is sent as-is. This client applies no range check, so any value
        ''' from -32768 to 32767 reaches the service.
        ''' </summary>
        Public Function Virmani_eBanking_TKDIS(ByVal FirmaID As String, ByVal CheckSum As Short) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_TKDIS
            Return MyBase.Channel.Virmani_eBanking_TKDIS(FirmaID, CheckSum)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced attribute; the ByVal CheckSum travels with
        ''' FirmaID in the request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eBanking_TKDIS(ByVal FirmaID As String, ByVal CheckSum As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_TKDIS
            Return MyBase.Channel.BeginVirmani_eBanking_TKDIS(FirmaID, CheckSum, callback, asyncState)
        End Function

        ''' <summary>
        ''' Needs the IAsyncResult from BeginVirmani_eBanking_TKDIS and returns only the byte array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eBanking_TKDIS(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_TKDIS
            Return MyBase.Channel.EndVirmani_eBanking_TKDIS(result)
        End Function

        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is the boxed CheckSum placed there by
        ''' Virmani_eBanking_TKDISAsync.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_TKDIS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            ' The Async method always stores a Short at this index, so this conversion simply
            ' recovers the original value.
            Dim CheckSum As Short = CType(inValues(1), Short)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_TKDIS(FirmaID, CheckSum, callback, asyncState)
            Return result
        End Function

        ''' <summary>
        ''' No out-parameter is involved, so the results hold only the byte array at index 0.
        ''' </summary>
        Private Function OnEndVirmani_eBanking_TKDIS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndVirmani_eBanking_TKDIS(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnVirmani_eBanking_TKDISCompleted(ByVal state As Object)
            ' Skips building the args when no handler is attached to
            ' Virmani_eBanking_TKDISCompleted.
            If (Not (Me.Virmani_eBanking_TKDISCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_TKDISCompleted(Me, New Virmani_eBanking_TKDISCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_TKDISAsync(ByVal FirmaID As String, ByVal CheckSum As Short)
            Me.Virmani_eBanking_TKDISAsync(FirmaID, CheckSum, Nothing)
        End Sub

        Public Overloads Sub Virmani_eBanking_TKDISAsync(ByVal FirmaID As String, ByVal CheckSum As Short, ByVal userState As Object)
            ' Delegates are created on the first TKDIS Async call and reused afterwards.
            If (Me.onBeginVirmani_eBanking_TKDISDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_TKDISDelegate = AddressOf Me.OnBeginVirmani_eBanking_TKDIS
            End If
            If (Me.onEndVirmani_eBanking_TKDISDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_TKDISDelegate = AddressOf Me.OnEndVirmani_eBanking_TKDIS
            End If
            If (Me.onVirmani_eBanking_TKDISCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_TKDISCompletedDelegate = AddressOf Me.OnVirmani_eBanking_TKDISCompleted
            End If
            ' CheckSum is boxed into the Object array after FirmaID. That order must stay in step
            ' with the indexes read in OnBeginVirmani_eBanking_TKDIS.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_TKDISDelegate, New Object() {FirmaID, CheckSum}, Me.onEndVirmani_eBanking_TKDISDelegate, Me.onVirmani_eBanking_TKDISCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Takes only FirmaID and returns the byte array; unlike Virmani_eExport_Unicredit, it has
        ''' no ByRef string.
        ''' </summary>
        Public Function Virmani_eBanking_Unicredit(ByVal FirmaID As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_Unicredit
            Return MyBase.Channel.Virmani_eBanking_Unicredit(FirmaID)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced attribute; callers normally use
        ''' Virmani_eBanking_UnicreditAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eBanking_Unicredit(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_Unicredit
            Return MyBase.Channel.BeginVirmani_eBanking_Unicredit(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eBanking_Unicredit(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_Unicredit
            Return MyBase.Channel.EndVirmani_eBanking_Unicredit(result)
        End Function

        ''' <summary>
        ''' Reads only index 0, matching the one-element array built in
        ''' Virmani_eBanking_UnicreditAsync.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_Unicredit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_Unicredit(FirmaID, callback, asyncState)
            Return result
        End Function

        ''' <summary>
        ''' The single-entry results array puts the byte array at e.Results(0).
        ''' </summary>
        Private Function OnEndVirmani_eBanking_Unicredit(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndVirmani_eBanking_Unicredit(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnVirmani_eBanking_UnicreditCompleted(ByVal state As Object)
            ' Skips building the args when no handler is attached to
            ' Virmani_eBanking_UnicreditCompleted.
            If (Not (Me.Virmani_eBanking_UnicreditCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_UnicreditCompleted(Me, New Virmani_eBanking_UnicreditCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_UnicreditAsync(ByVal FirmaID As String)
            Me.Virmani_eBanking_UnicreditAsync(FirmaID, Nothing)
        End Sub

        Public Overloads Sub Virmani_eBanking_UnicreditAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Delegates are created on the first Unicredit Async call and reused afterwards.
            If (Me.onBeginVirmani_eBanking_UnicreditDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_UnicreditDelegate = AddressOf Me.OnBeginVirmani_eBanking_Unicredit
            End If
            If (Me.onEndVirmani_eBanking_UnicreditDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_UnicreditDelegate = AddressOf Me.OnEndVirmani_eBanking_Unicredit
            End If
            If (Me.onVirmani_eBanking_UnicreditCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_UnicreditCompletedDelegate = AddressOf Me.OnVirmani_eBanking_UnicreditCompleted
            End If
            ' One-element inputs array, mirroring the single cast in
            ' OnBeginVirmani_eBanking_Unicredit.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_UnicreditDelegate, New Object() {FirmaID}, Me.onEndVirmani_eBanking_UnicreditDelegate, Me.onVirmani_eBanking_UnicreditCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' retZaglavlje is both sent and returned. After the call it holds the service's string,
        ''' while the byte array comes back as the function result.
        ''' </summary>
        Public Function Virmani_eExport_Unicredit(ByVal FirmaID As String, ByRef retZaglavlje As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eExport_Unicredit
            Return MyBase.Channel.Virmani_eExport_Unicredit(FirmaID, retZaglavlje)
        End Function

        ''' <summary>
        ''' Only the starting value of retZaglavlje goes out with the request here; the returned
        ''' value is read through EndVirmani_eExport_Unicredit.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eExport_Unicredit(ByVal FirmaID As String, ByRef retZaglavlje As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eExport_Unicredit
            Return MyBase.Channel.BeginVirmani_eExport_Unicredit(FirmaID, retZaglavlje, callback, asyncState)
        End Function

        ''' <summary>
        ''' After this call, retZaglavlje holds the string the service sent back for the call
        ''' identified by result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eExport_Unicredit(ByRef retZaglavlje As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eExport_Unicredit
            Return MyBase.Channel.EndVirmani_eExport_Unicredit(retZaglavlje, result)
        End Function

        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is the starting retZaglavlje, in the order built by
        ''' Virmani_eExport_UnicreditAsync.
        ''' </summary>
        Private Function OnBeginVirmani_eExport_Unicredit(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim retZaglavlje As String = CType(inValues(1), String)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eExport_Unicredit(FirmaID, retZaglavlje, callback, asyncState)
            Return result
        End Function

        Private Function OnEndVirmani_eExport_Unicredit(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is overwritten by End with the returned value.
            Dim retZaglavlje As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Byte() = Me.EndVirmani_eExport_Unicredit(retZaglavlje, result)
            ' retZaglavlje comes first and the byte array second, which is the same
            ' out-then-return order used by the operations that return sMessage.
            Return New Object() {retZaglavlje, retVal}
        End Function

        Private Sub OnVirmani_eExport_UnicreditCompleted(ByVal state As Object)
            ' Skips building the args when no handler is attached to
            ' Virmani_eExport_UnicreditCompleted.
            If (Not (Me.Virmani_eExport_UnicreditCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eExport_UnicreditCompleted(Me, New Virmani_eExport_UnicreditCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' In the Async form retZaglavlje is ByVal: only its starting value is sent, and the
        ''' returned string arrives in e.Results(0) of the Completed event.
        ''' </summary>
        Public Overloads Sub Virmani_eExport_UnicreditAsync(ByVal FirmaID As String, ByVal retZaglavlje As String)
            Me.Virmani_eExport_UnicreditAsync(FirmaID, retZaglavlje, Nothing)
        End Sub

        Public Overloads Sub Virmani_eExport_UnicreditAsync(ByVal FirmaID As String, ByVal retZaglavlje As String, ByVal userState As Object)
            ' Delegates are created on the first eExport Async call and reused afterwards.
            If (Me.onBeginVirmani_eExport_UnicreditDelegate Is Nothing) Then
                Me.onBeginVirmani_eExport_UnicreditDelegate = AddressOf Me.OnBeginVirmani_eExport_Unicredit
            End If
            If (Me.onEndVirmani_eExport_UnicreditDelegate Is Nothing) Then
                Me.onEndVirmani_eExport_UnicreditDelegate = AddressOf Me.OnEndVirmani_eExport_Unicredit
            End If
            If (Me.onVirmani_eExport_UnicreditCompletedDelegate Is Nothing) Then
                Me.onVirmani_eExport_UnicreditCompletedDelegate = AddressOf Me.OnVirmani_eExport_UnicreditCompleted
            End If
            ' The two-element inputs array must keep FirmaID before retZaglavlje to match the
            ' Begin adapter's casts.
            MyBase.InvokeAsync(Me.onBeginVirmani_eExport_UnicreditDelegate, New Object() {FirmaID, retZaglavlje}, Me.onEndVirmani_eExport_UnicreditDelegate, Me.onVirmani_eExport_UnicreditCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Takes only FirmaID and returns the byte array, with no ByRef string.
        ''' </summary>
        Public Function Virmani_eBanking_Sberbank(ByVal FirmaID As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_Sberbank
            Return MyBase.Channel.Virmani_eBanking_Sberbank(FirmaID)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced attribute; callers normally use
        ''' Virmani_eBanking_SberbankAsync.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eBanking_Sberbank(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_Sberbank
            Return MyBase.Channel.BeginVirmani_eBanking_Sberbank(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eBanking_Sberbank(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_Sberbank
            Return MyBase.Channel.EndVirmani_eBanking_Sberbank(result)
        End Function

        ''' <summary>
        ''' Reads only index 0, matching the one-element array built in
        ''' Virmani_eBanking_SberbankAsync.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_Sberbank(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_Sberbank(FirmaID, callback, asyncState)
            Return result
        End Function

        ''' <summary>
        ''' The single-entry results array puts the byte array at e.Results(0).
        ''' </summary>
        Private Function OnEndVirmani_eBanking_Sberbank(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndVirmani_eBanking_Sberbank(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnVirmani_eBanking_SberbankCompleted(ByVal state As Object)
            ' Skips building the args when no handler is attached to
            ' Virmani_eBanking_SberbankCompleted.
            If (Not (Me.Virmani_eBanking_SberbankCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_SberbankCompleted(Me, New Virmani_eBanking_SberbankCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_SberbankAsync(ByVal FirmaID As String)
            Me.Virmani_eBanking_SberbankAsync(FirmaID, Nothing)
        End Sub

        Public Overloads Sub Virmani_eBanking_SberbankAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Delegates are created on the first Sberbank Async call and reused afterwards.
            If (Me.onBeginVirmani_eBanking_SberbankDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_SberbankDelegate = AddressOf Me.OnBeginVirmani_eBanking_Sberbank
            End If
            If (Me.onEndVirmani_eBanking_SberbankDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_SberbankDelegate = AddressOf Me.OnEndVirmani_eBanking_Sberbank
            End If
            If (Me.onVirmani_eBanking_SberbankCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_SberbankCompletedDelegate = AddressOf Me.OnVirmani_eBanking_SberbankCompleted
            End If
            ' One-element inputs array, mirroring the single cast in
            ' OnBeginVirmani_eBanking_Sberbank.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_SberbankDelegate, New Object() {FirmaID}, Me.onEndVirmani_eBanking_SberbankDelegate, Me.onVirmani_eBanking_SberbankCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call: sMessage goes out with FirmaID and is replaced by the service's returned
        ''' string when the call completes.
        ''' </summary>
        Public Function Virmani_eBanking_Union(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_Union
            Return MyBase.Channel.Virmani_eBanking_Union(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced attribute. Changes to sMessage here are not the
        ''' reply; the reply string comes from EndVirmani_eBanking_Union.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eBanking_Union(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_Union
            Return MyBase.Channel.BeginVirmani_eBanking_Union(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Fills sMessage with the returned string for the call identified by result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eBanking_Union(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_Union
            Return MyBase.Channel.EndVirmani_eBanking_Union(sMessage, result)
        End Function

        ''' <summary>
        ''' Uses the same FirmaID and sMessage layout as the other message-returning adapters.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_Union(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim sMessage As String = CType(inValues(1), String)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_Union(FirmaID, sMessage, callback, asyncState)
            Return result
        End Function

        Private Function OnEndVirmani_eBanking_Union(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is overwritten by End.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Byte() = Me.EndVirmani_eBanking_Union(sMessage, result)
            ' Index 0 holds the returned message and index 1 the byte array.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnVirmani_eBanking_UnionCompleted(ByVal state As Object)
            ' Skips building the args when no handler is attached to
            ' Virmani_eBanking_UnionCompleted.
            If (Not (Me.Virmani_eBanking_UnionCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_UnionCompleted(Me, New Virmani_eBanking_UnionCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_UnionAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Virmani_eBanking_UnionAsync(FirmaID, sMessage, Nothing)
        End Sub

        Public Overloads Sub Virmani_eBanking_UnionAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are created on the first Union Async call and reused afterwards.
            If (Me.onBeginVirmani_eBanking_UnionDelegate Is Nothing) Then
                Me.onBeginVirmani_eBanking_UnionDelegate = AddressOf Me.OnBeginVirmani_eBanking_Union
            End If
            If (Me.onEndVirmani_eBanking_UnionDelegate Is Nothing) Then
                Me.onEndVirmani_eBanking_UnionDelegate = AddressOf Me.OnEndVirmani_eBanking_Union
            End If
            If (Me.onVirmani_eBanking_UnionCompletedDelegate Is Nothing) Then
                Me.onVirmani_eBanking_UnionCompletedDelegate = AddressOf Me.OnVirmani_eBanking_UnionCompleted
            End If
            ' FirmaID must come before sMessage to match the casts in
            ' OnBeginVirmani_eBanking_Union.
            MyBase.InvokeAsync(Me.onBeginVirmani_eBanking_UnionDelegate, New Object() {FirmaID, sMessage}, Me.onEndVirmani_eBanking_UnionDelegate, Me.onVirmani_eBanking_UnionCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call: sMessage is sent and then replaced by the string the service returns,
        ''' next to the byte array result.
        ''' </summary>
        Public Function Virmani_eBanking_SELRENEX(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_eBanking_SELRENEX
            Return MyBase.Channel.Virmani_eBanking_SELRENEX(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense by the Advanced attribute; only the request value of sMessage
        ''' is used at this stage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginVirmani_eBanking_SELRENEX(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_eBanking_SELRENEX
            Return MyBase.Channel.BeginVirmani_eBanking_SELRENEX(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Writes the service's returned string into sMessage and returns the byte array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndVirmani_eBanking_SELRENEX(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_eBanking_SELRENEX
            Return MyBase.Channel.EndVirmani_eBanking_SELRENEX(sMessage, result)
        End Function

        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is the starting sMessage, cast back from Object.
        ''' </summary>
        Private Function OnBeginVirmani_eBanking_SELRENEX(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim sMessage As String = CType(inValues(1), String)
            Dim result As System.IAsyncResult = Me.BeginVirmani_eBanking_SELRENEX(FirmaID, sMessage, callback, asyncState)
            Return result
        End Function

        Private Function OnEndVirmani_eBanking_SELRENEX(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled through the ByRef parameter of the End call.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Byte() = Me.EndVirmani_eBanking_SELRENEX(sMessage, result)
            ' The returned message comes first, followed by the byte array, so handlers read the
            ' message from e.Results(0).
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnVirmani_eBanking_SELRENEXCompleted(ByVal state As Object)
            ' Skips building the args when no handler is attached to
            ' Virmani_eBanking_SELRENEXCompleted.
            If (Not (Me.Virmani_eBanking_SELRENEXCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_eBanking_SELRENEXCompleted(Me, New Virmani_eBanking_SELRENEXCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards to the overload that takes userState, passing Nothing, so overlapping SELRENEX
        ''' calls cannot be told apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub Virmani_eBanking_SELRENEXAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Virmani_eBanking_SELRENEXAsync(FirmaID, sMessage, Nothing)
        End Sub

    End Class

End Namespace
