' Exposes the remote ICloudGK operations through a ClientBase channel, each in up to three calling
' styles: a blocking call, a Begin/End pair, and an event-based XxxAsync method. The blocking and
' Begin/End forms only forward to MyBase.Channel. On the event-based path, XxxAsync packs its
' arguments into an Object array and passes it to InvokeAsync with three adapter delegates.
' OnBeginXxx unpacks the array by position and calls BeginXxx; OnEndXxx calls EndXxx and packs the
' results; OnXxxCompleted wraps them in a typed EventArgs and raises XxxCompleted. Each operation
' caches its adapter delegates in fields on first use, and the array positions written by XxxAsync
' must match the positions read by OnBeginXxx.
Namespace CloudGK

    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK

        ''' <summary>
        ''' InvokeAsync calls this with the array built in ProvjereKnjizenja_RM_GK2Async: index 0 is
        ''' FirmaID, 1 is Godina and 2 is sMessage. Reordering that array without changing these
        ''' reads would send values to the wrong parameters.
        ''' </summary>
        Private Function OnBeginProvjereKnjizenja_RM_GK2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Godina arrives boxed as an Integer, so CType unboxes it unchanged. An empty slot
            ' would become 0 rather than raise an error.
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            ' callback and asyncState come from InvokeAsync and are passed through untouched,
            ' because ClientBase uses them to route completion to the end adapter and the
            ' completed callback.
            Return Me.BeginProvjereKnjizenja_RM_GK2(FirmaID, Godina, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Runs once the remote call has finished. The array it returns becomes e.Results in
        ''' OnProvjereKnjizenja_RM_GK2Completed.
        ''' </summary>
        Private Function OnEndProvjereKnjizenja_RM_GK2(ByVal result As System.IAsyncResult) As Object()
            ' EndProvjereKnjizenja_RM_GK2 takes sMessage ByRef, so a variable must exist before
            ' the call. It starts as the String default, Nothing, and the End call overwrites it
            ' with the message sent back.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndProvjereKnjizenja_RM_GK2(sMessage, result)
            ' Output parameters come before the return value: index 0 holds the message and index
            ' 1 the DataSet, and every reader of e.Results depends on that order. If the End call
            ' throws, this line is not reached, and ClientBase delivers the exception to the
            ' handler through e.Error instead.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnProvjereKnjizenja_RM_GK2Completed(ByVal state As Object)
            ' ProvjereKnjizenja_RM_GK2CompletedEvent is the hidden backing field that Visual Basic
            ' creates for the event. Testing it skips building the EventArgs when no handler is
            ' attached.
            If (Not (Me.ProvjereKnjizenja_RM_GK2CompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that ClientBase builds, either from
                ' the end adapter's array or from a captured error.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are. When Error is
                ' set, Results carries no data, so handlers must check Error before reading
                ' results.
                RaiseEvent ProvjereKnjizenja_RM_GK2Completed(Me, New ProvjereKnjizenja_RM_GK2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passing Nothing as userState means handlers cannot tell overlapping calls of this
        ''' operation apart. The four-argument overload lets each call be tagged.
        ''' </summary>
        Public Overloads Sub ProvjereKnjizenja_RM_GK2Async(ByVal FirmaID As String, ByVal Godina As Integer, ByVal sMessage As String)
            Me.ProvjereKnjizenja_RM_GK2Async(FirmaID, Godina, sMessage, Nothing)
        End Sub

        Public Overloads Sub ProvjereKnjizenja_RM_GK2Async(ByVal FirmaID As String, ByVal Godina As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' Each adapter delegate is created once and kept in a field, so later calls on the
            ' same client reuse the same delegate objects instead of building new ones.
            If (Me.onBeginProvjereKnjizenja_RM_GK2Delegate Is Nothing) Then
                Me.onBeginProvjereKnjizenja_RM_GK2Delegate = AddressOf Me.OnBeginProvjereKnjizenja_RM_GK2
            End If
            If (Me.onEndProvjereKnjizenja_RM_GK2Delegate Is Nothing) Then
                Me.onEndProvjereKnjizenja_RM_GK2Delegate = AddressOf Me.OnEndProvjereKnjizenja_RM_GK2
            End If
            If (Me.onProvjereKnjizenja_RM_GK2CompletedDelegate Is Nothing) Then
                Me.onProvjereKnjizenja_RM_GK2CompletedDelegate = AddressOf Me.OnProvjereKnjizenja_RM_GK2Completed
            End If
            ' The order FirmaID, Godina, sMessage must match the indices read in
            ' OnBeginProvjereKnjizenja_RM_GK2. sMessage is sent as an input here, but the message
            ' the handler receives is the one returned by the End call, not this value.
            Me.InvokeAsync(Me.onBeginProvjereKnjizenja_RM_GK2Delegate, New Object() {FirmaID, Godina, sMessage}, Me.onEndProvjereKnjizenja_RM_GK2Delegate, Me.onProvjereKnjizenja_RM_GK2CompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call: the calling thread waits for the service reply, and any communication or
        ''' fault exception is thrown directly to the caller.
        ''' </summary>
        Public Function TRIM(ByVal FirmaID As String) As String Implements LineWin.CloudGK.ICloudGK.TRIM
            Return MyBase.Channel.TRIM(FirmaID)
        End Function

        ''' <summary>
        ''' The Advanced setting hides BeginTRIM from code completion under default editor settings.
        ''' It remains callable, and OnBeginTRIM depends on it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTRIM(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginTRIM
            Return MyBase.Channel.BeginTRIM(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTRIM(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndTRIM
            Return MyBase.Channel.EndTRIM(result)
        End Function

        ''' <summary>
        ''' TRIMAsync packs a single argument, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginTRIM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginTRIM(FirmaID, callback, asyncState)
        End Function

        ''' <summary>
        ''' TRIM has no output parameters, so the result array has one element: index 0 is the
        ''' returned String.
        ''' </summary>
        Private Function OnEndTRIM(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndTRIM(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnTRIMCompleted(ByVal state As Object)
            ' Skips building TRIMCompletedEventArgs when no handler is subscribed to
            ' TRIMCompleted.
            If (Not (Me.TRIMCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent TRIMCompleted(Me, New TRIMCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub TRIMAsync(ByVal FirmaID As String)
            ' Leaves userState as Nothing, so completions of concurrent TRIM calls cannot be told
            ' apart.
            Me.TRIMAsync(FirmaID, Nothing)
        End Sub

        Public Overloads Sub TRIMAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' The three TRIM delegates are built on first use and shared by every later TRIMAsync
            ' call on this client.
            If (Me.onBeginTRIMDelegate Is Nothing) Then
                Me.onBeginTRIMDelegate = AddressOf Me.OnBeginTRIM
            End If
            If (Me.onEndTRIMDelegate Is Nothing) Then
                Me.onEndTRIMDelegate = AddressOf Me.OnEndTRIM
            End If
            If (Me.onTRIMCompletedDelegate Is Nothing) Then
                Me.onTRIMCompletedDelegate = AddressOf Me.OnTRIMCompleted
            End If
            ' Example: TRIMAsync("A1") builds {"A1"}. OnBeginTRIM reads "A1" from index 0,
            ' OnEndTRIM returns {reply}, and OnTRIMCompleted raises TRIMCompleted with that array
            ' as e.Results.
            Me.InvokeAsync(Me.onBeginTRIMDelegate, New Object() {FirmaID}, Me.onEndTRIMDelegate, Me.onTRIMCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Same shape as TRIM: one String in and one String out, blocking until the service
        ''' replies.
        ''' </summary>
        Public Function JIB_PIB(ByVal FirmaID As String) As String Implements LineWin.CloudGK.ICloudGK.JIB_PIB
            Return MyBase.Channel.JIB_PIB(FirmaID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginJIB_PIB(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginJIB_PIB
            ' Forwards callback and asyncState so the caller's callback runs when the channel
            ' completes.
            Return MyBase.Channel.BeginJIB_PIB(FirmaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndJIB_PIB(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndJIB_PIB
            ' Rethrows any error from the remote call, so this is where failures of the Begin/End
            ' form surface.
            Return MyBase.Channel.EndJIB_PIB(result)
        End Function

        Private Function OnBeginJIB_PIB(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Only index 0 is used, matching the one-element array built in JIB_PIBAsync.
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginJIB_PIB(FirmaID, callback, asyncState)
        End Function

        Private Function OnEndJIB_PIB(ByVal result As System.IAsyncResult) As Object()
            ' The returned String goes into index 0 of the result array, the only slot.
            Dim retVal As String = Me.EndJIB_PIB(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnJIB_PIBCompleted(ByVal state As Object)
            ' Skips building JIB_PIBCompletedEventArgs when no handler is subscribed.
            If (Not (Me.JIB_PIBCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent JIB_PIBCompleted(Me, New JIB_PIBCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub JIB_PIBAsync(ByVal FirmaID As String)
            ' Leaves userState as Nothing.
            Me.JIB_PIBAsync(FirmaID, Nothing)
        End Sub

        Public Overloads Sub JIB_PIBAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginJIB_PIBDelegate Is Nothing) Then
                Me.onBeginJIB_PIBDelegate = AddressOf Me.OnBeginJIB_PIB
            End If
            If (Me.onEndJIB_PIBDelegate Is Nothing) Then
                Me.onEndJIB_PIBDelegate = AddressOf Me.OnEndJIB_PIB
            End If
            If (Me.onJIB_PIBCompletedDelegate Is Nothing) Then
                Me.onJIB_PIBCompletedDelegate = AddressOf Me.OnJIB_PIBCompleted
            End If
            ' Example: JIB_PIBAsync("A1", tag) builds {"A1"}, and tag comes back to the handler as
            ' e.UserState.
            Me.InvokeAsync(Me.onBeginJIB_PIBDelegate, New Object() {FirmaID}, Me.onEndJIB_PIBDelegate, Me.onJIB_PIBCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Two inputs, FirmaID and the Integer ZagID, and a String result. The calling thread waits
        ''' for the reply.
        ''' </summary>
        Public Function UlazneFakture_Copy_Paste(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudGK.ICloudGK.UlazneFakture_Copy_Paste
            Return MyBase.Channel.UlazneFakture_Copy_Paste(FirmaID, ZagID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUlazneFakture_Copy_Paste(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUlazneFakture_Copy_Paste
            Return MyBase.Channel.BeginUlazneFakture_Copy_Paste(FirmaID, ZagID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUlazneFakture_Copy_Paste(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndUlazneFakture_Copy_Paste
            Return MyBase.Channel.EndUlazneFakture_Copy_Paste(result)
        End Function

        Private Function OnBeginUlazneFakture_Copy_Paste(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' ZagID was boxed as an Integer in UlazneFakture_Copy_PasteAsync, so this converts it
            ' back unchanged.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginUlazneFakture_Copy_Paste(FirmaID, ZagID, callback, asyncState)
        End Function

        Private Function OnEndUlazneFakture_Copy_Paste(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndUlazneFakture_Copy_Paste(result)
            ' The String result is the only element of the array, at index 0.
            Return New Object() {retVal}
        End Function

        Private Sub OnUlazneFakture_Copy_PasteCompleted(ByVal state As Object)
            ' Skips building the EventArgs when no handler is attached to
            ' UlazneFakture_Copy_PasteCompleted.
            If (Not (Me.UlazneFakture_Copy_PasteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UlazneFakture_Copy_PasteCompleted(Me, New UlazneFakture_Copy_PasteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub UlazneFakture_Copy_PasteAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Leaves userState as Nothing.
            Me.UlazneFakture_Copy_PasteAsync(FirmaID, ZagID, Nothing)
        End Sub

        Public Overloads Sub UlazneFakture_Copy_PasteAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginUlazneFakture_Copy_PasteDelegate Is Nothing) Then
                Me.onBeginUlazneFakture_Copy_PasteDelegate = AddressOf Me.OnBeginUlazneFakture_Copy_Paste
            End If
            If (Me.onEndUlazneFakture_Copy_PasteDelegate Is Nothing) Then
                Me.onEndUlazneFakture_Copy_PasteDelegate = AddressOf Me.OnEndUlazneFakture_Copy_Paste
            End If
            If (Me.onUlazneFakture_Copy_PasteCompletedDelegate Is Nothing) Then
                Me.onUlazneFakture_Copy_PasteCompletedDelegate = AddressOf Me.OnUlazneFakture_Copy_PasteCompleted
            End If
            ' FirmaID at index 0 and ZagID at index 1 match the reads in
            ' OnBeginUlazneFakture_Copy_Paste.
            Me.InvokeAsync(Me.onBeginUlazneFakture_Copy_PasteDelegate, New Object() {FirmaID, ZagID}, Me.onEndUlazneFakture_Copy_PasteDelegate, Me.onUlazneFakture_Copy_PasteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Unlike the ProvjereKnjizenja operations, sMessage is ByVal here, so nothing comes back
        ''' through it. The DataSet is the only result.
        ''' </summary>
        Public Function UlazneFakture_GetStavkePartnera(ByVal FirmaID As String, ByVal Partner As String, ByVal sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.UlazneFakture_GetStavkePartnera
            Return MyBase.Channel.UlazneFakture_GetStavkePartnera(FirmaID, Partner, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUlazneFakture_GetStavkePartnera(ByVal FirmaID As String, ByVal Partner As String, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUlazneFakture_GetStavkePartnera
            Return MyBase.Channel.BeginUlazneFakture_GetStavkePartnera(FirmaID, Partner, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUlazneFakture_GetStavkePartnera(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndUlazneFakture_GetStavkePartnera
            Return MyBase.Channel.EndUlazneFakture_GetStavkePartnera(result)
        End Function

        Private Function OnBeginUlazneFakture_GetStavkePartnera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            ' sMessage is read as an input only, at index 2.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUlazneFakture_GetStavkePartnera(FirmaID, Partner, sMessage, callback, asyncState)
        End Function

        Private Function OnEndUlazneFakture_GetStavkePartnera(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUlazneFakture_GetStavkePartnera(result)
            ' There is no message slot, so the DataSet sits at index 0. This differs from the
            ' ProvjereKnjizenja end adapters, where index 0 is the message.
            Return New Object() {retVal}
        End Function

        Private Sub OnUlazneFakture_GetStavkePartneraCompleted(ByVal state As Object)
            ' Skips building the EventArgs when no handler is attached.
            If (Not (Me.UlazneFakture_GetStavkePartneraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UlazneFakture_GetStavkePartneraCompleted(Me, New UlazneFakture_GetStavkePartneraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub UlazneFakture_GetStavkePartneraAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal sMessage As String)
            ' Leaves userState as Nothing.
            Me.UlazneFakture_GetStavkePartneraAsync(FirmaID, Partner, sMessage, Nothing)
        End Sub

        Public Overloads Sub UlazneFakture_GetStavkePartneraAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUlazneFakture_GetStavkePartneraDelegate Is Nothing) Then
                Me.onBeginUlazneFakture_GetStavkePartneraDelegate = AddressOf Me.OnBeginUlazneFakture_GetStavkePartnera
            End If
            If (Me.onEndUlazneFakture_GetStavkePartneraDelegate Is Nothing) Then
                Me.onEndUlazneFakture_GetStavkePartneraDelegate = AddressOf Me.OnEndUlazneFakture_GetStavkePartnera
            End If
            If (Me.onUlazneFakture_GetStavkePartneraCompletedDelegate Is Nothing) Then
                Me.onUlazneFakture_GetStavkePartneraCompletedDelegate = AddressOf Me.OnUlazneFakture_GetStavkePartneraCompleted
            End If
            ' FirmaID, Partner and sMessage at indices 0 to 2 match
            ' OnBeginUlazneFakture_GetStavkePartnera.
            Me.InvokeAsync(Me.onBeginUlazneFakture_GetStavkePartneraDelegate, New Object() {FirmaID, Partner, sMessage}, Me.onEndUlazneFakture_GetStavkePartneraDelegate, Me.onUlazneFakture_GetStavkePartneraCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Returns a DataSet for FirmaID and the Short KupDob, blocking until the service replies.
        ''' </summary>
        Public Function Sitna_Saldokonta_PopulateDG(ByVal FirmaID As String, ByVal KupDob As Short) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Sitna_Saldokonta_PopulateDG
            Return MyBase.Channel.Sitna_Saldokonta_PopulateDG(FirmaID, KupDob)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSitna_Saldokonta_PopulateDG(ByVal FirmaID As String, ByVal KupDob As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSitna_Saldokonta_PopulateDG
            Return MyBase.Channel.BeginSitna_Saldokonta_PopulateDG(FirmaID, KupDob, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSitna_Saldokonta_PopulateDG(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndSitna_Saldokonta_PopulateDG
            Return MyBase.Channel.EndSitna_Saldokonta_PopulateDG(result)
        End Function

        Private Function OnBeginSitna_Saldokonta_PopulateDG(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' KupDob was boxed as a Short by Sitna_Saldokonta_PopulateDGAsync, so converting it
            ' back keeps the value. A change to the parameter type must be made in both places.
            Dim KupDob As Short = CType(inValues(1),Short)
            Return Me.BeginSitna_Saldokonta_PopulateDG(FirmaID, KupDob, callback, asyncState)
        End Function

        Private Function OnEndSitna_Saldokonta_PopulateDG(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndSitna_Saldokonta_PopulateDG(result)
            ' The DataSet is the only result, at index 0.
            Return New Object() {retVal}
        End Function

        Private Sub OnSitna_Saldokonta_PopulateDGCompleted(ByVal state As Object)
            ' Skips building the EventArgs when no handler is attached.
            If (Not (Me.Sitna_Saldokonta_PopulateDGCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Sitna_Saldokonta_PopulateDGCompleted(Me, New Sitna_Saldokonta_PopulateDGCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Sitna_Saldokonta_PopulateDGAsync(ByVal FirmaID As String, ByVal KupDob As Short)
            ' Leaves userState as Nothing.
            Me.Sitna_Saldokonta_PopulateDGAsync(FirmaID, KupDob, Nothing)
        End Sub

        Public Overloads Sub Sitna_Saldokonta_PopulateDGAsync(ByVal FirmaID As String, ByVal KupDob As Short, ByVal userState As Object)
            If (Me.onBeginSitna_Saldokonta_PopulateDGDelegate Is Nothing) Then
                Me.onBeginSitna_Saldokonta_PopulateDGDelegate = AddressOf Me.OnBeginSitna_Saldokonta_PopulateDG
            End If
            If (Me.onEndSitna_Saldokonta_PopulateDGDelegate Is Nothing) Then
                Me.onEndSitna_Saldokonta_PopulateDGDelegate = AddressOf Me.OnEndSitna_Saldokonta_PopulateDG
            End If
            If (Me.onSitna_Saldokonta_PopulateDGCompletedDelegate Is Nothing) Then
                Me.onSitna_Saldokonta_PopulateDGCompletedDelegate = AddressOf Me.OnSitna_Saldokonta_PopulateDGCompleted
            End If
            ' FirmaID at index 0 and KupDob at index 1, as OnBeginSitna_Saldokonta_PopulateDG
            ' reads them.
            Me.InvokeAsync(Me.onBeginSitna_Saldokonta_PopulateDGDelegate, New Object() {FirmaID, KupDob}, Me.onEndSitna_Saldokonta_PopulateDGDelegate, Me.onSitna_Saldokonta_PopulateDGCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' DS is serialized into the request along with the other eight values, so the request
        ''' grows with the rows in DS. The String result is returned only after the service replies.
        ''' </summary>
        Public Function Sitna_Saldokonta_Kreiraj(ByVal FirmaID As String, ByVal KontoPrihod As String, ByVal KontoRashod As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KupDob As Short, ByVal DS As System.Data.DataSet, ByVal DefaultObrJed As String) As String Implements LineWin.CloudGK.ICloudGK.Sitna_Saldokonta_Kreiraj
            Return MyBase.Channel.Sitna_Saldokonta_Kreiraj(FirmaID, KontoPrihod, KontoRashod, VN, Nalog, DatNalog, KupDob, DS, DefaultObrJed)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSitna_Saldokonta_Kreiraj(ByVal FirmaID As String, ByVal KontoPrihod As String, ByVal KontoRashod As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KupDob As Short, ByVal DS As System.Data.DataSet, ByVal DefaultObrJed As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSitna_Saldokonta_Kreiraj
            Return MyBase.Channel.BeginSitna_Saldokonta_Kreiraj(FirmaID, KontoPrihod, KontoRashod, VN, Nalog, DatNalog, KupDob, DS, DefaultObrJed, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSitna_Saldokonta_Kreiraj(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndSitna_Saldokonta_Kreiraj
            Return MyBase.Channel.EndSitna_Saldokonta_Kreiraj(result)
        End Function

        Private Function OnBeginSitna_Saldokonta_Kreiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim KontoPrihod As String = CType(inValues(1),String)
            Dim KontoRashod As String = CType(inValues(2),String)
            Dim VN As String = CType(inValues(3),String)
            Dim Nalog As String = CType(inValues(4),String)
            ' DatNalog is converted back to a Date. An empty slot would yield Date's default value
            ' rather than an error.
            Dim DatNalog As Date = CType(inValues(5),Date)
            Dim KupDob As Short = CType(inValues(6),Short)
            ' CType on a reference type does not copy, so the DataSet passed to
            ' BeginSitna_Saldokonta_Kreiraj is the same object the caller supplied.
            Dim DS As System.Data.DataSet = CType(inValues(7),System.Data.DataSet)
            Dim DefaultObrJed As String = CType(inValues(8),String)
            Return Me.BeginSitna_Saldokonta_Kreiraj(FirmaID, KontoPrihod, KontoRashod, VN, Nalog, DatNalog, KupDob, DS, DefaultObrJed, callback, asyncState)
        End Function

        Private Function OnEndSitna_Saldokonta_Kreiraj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSitna_Saldokonta_Kreiraj(result)
            ' The String result is the only element of the array, at index 0.
            Return New Object() {retVal}
        End Function

        Private Sub OnSitna_Saldokonta_KreirajCompleted(ByVal state As Object)
            ' Skips building the EventArgs when no handler is attached.
            If (Not (Me.Sitna_Saldokonta_KreirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Sitna_Saldokonta_KreirajCompleted(Me, New Sitna_Saldokonta_KreirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Sitna_Saldokonta_KreirajAsync(ByVal FirmaID As String, ByVal KontoPrihod As String, ByVal KontoRashod As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KupDob As Short, ByVal DS As System.Data.DataSet, ByVal DefaultObrJed As String)
            ' Leaves userState as Nothing.
            Me.Sitna_Saldokonta_KreirajAsync(FirmaID, KontoPrihod, KontoRashod, VN, Nalog, DatNalog, KupDob, DS, DefaultObrJed, Nothing)
        End Sub

        Public Overloads Sub Sitna_Saldokonta_KreirajAsync(ByVal FirmaID As String, ByVal KontoPrihod As String, ByVal KontoRashod As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal KupDob As Short, ByVal DS As System.Data.DataSet, ByVal DefaultObrJed As String, ByVal userState As Object)
            If (Me.onBeginSitna_Saldokonta_KreirajDelegate Is Nothing) Then
                Me.onBeginSitna_Saldokonta_KreirajDelegate = AddressOf Me.OnBeginSitna_Saldokonta_Kreiraj
            End If
            If (Me.onEndSitna_Saldokonta_KreirajDelegate Is Nothing) Then
                Me.onEndSitna_Saldokonta_KreirajDelegate = AddressOf Me.OnEndSitna_Saldokonta_Kreiraj
            End If
            If (Me.onSitna_Saldokonta_KreirajCompletedDelegate Is Nothing) Then
                Me.onSitna_Saldokonta_KreirajCompletedDelegate = AddressOf Me.OnSitna_Saldokonta_KreirajCompleted
            End If
            ' Example: inserting a new parameter after Nalog would move DatNalog from index 5 to
            ' 6. Every read from index 5 onward in OnBeginSitna_Saldokonta_Kreiraj would then need
            ' renumbering to match.
            Me.InvokeAsync(Me.onBeginSitna_Saldokonta_KreirajDelegate, New Object() {FirmaID, KontoPrihod, KontoRashod, VN, Nalog, DatNalog, KupDob, DS, DefaultObrJed}, Me.onEndSitna_Saldokonta_KreirajDelegate, Me.onSitna_Saldokonta_KreirajCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage is ByRef and is forwarded ByRef, so after the call the caller's variable holds
        ''' the message written back, in addition to the returned DataSet.
        ''' </summary>
        Public Function ProvjereKnjizenja_RM_GK3(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.ProvjereKnjizenja_RM_GK3
            Return MyBase.Channel.ProvjereKnjizenja_RM_GK3(FirmaID, Godina, Mjesec, sMessage)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjereKnjizenja_RM_GK3(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginProvjereKnjizenja_RM_GK3
            Return MyBase.Channel.BeginProvjereKnjizenja_RM_GK3(FirmaID, Godina, Mjesec, sMessage, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProvjereKnjizenja_RM_GK3(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndProvjereKnjizenja_RM_GK3
            Return MyBase.Channel.EndProvjereKnjizenja_RM_GK3(sMessage, result)
        End Function

        Private Function OnBeginProvjereKnjizenja_RM_GK3(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            ' sMessage is at index 3 here, one slot later than in RM_GK2, because Mjesec comes
            ' before it.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginProvjereKnjizenja_RM_GK3(FirmaID, Godina, Mjesec, sMessage, callback, asyncState)
        End Function

        Private Function OnEndProvjereKnjizenja_RM_GK3(ByVal result As System.IAsyncResult) As Object()
            ' Seeded with Nothing so it can be passed ByRef; the End call replaces it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndProvjereKnjizenja_RM_GK3(sMessage, result)
            ' Same order as RM_GK2: the message at index 0 and the DataSet at index 1.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnProvjereKnjizenja_RM_GK3Completed(ByVal state As Object)
            ' Skips building the EventArgs when no handler is attached to
            ' ProvjereKnjizenja_RM_GK3Completed.
            If (Not (Me.ProvjereKnjizenja_RM_GK3CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProvjereKnjizenja_RM_GK3Completed(Me, New ProvjereKnjizenja_RM_GK3CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub ProvjereKnjizenja_RM_GK3Async(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal sMessage As String)
            ' Leaves userState as Nothing.
            Me.ProvjereKnjizenja_RM_GK3Async(FirmaID, Godina, Mjesec, sMessage, Nothing)
        End Sub

        Public Overloads Sub ProvjereKnjizenja_RM_GK3Async(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginProvjereKnjizenja_RM_GK3Delegate Is Nothing) Then
                Me.onBeginProvjereKnjizenja_RM_GK3Delegate = AddressOf Me.OnBeginProvjereKnjizenja_RM_GK3
            End If
            If (Me.onEndProvjereKnjizenja_RM_GK3Delegate Is Nothing) Then
                Me.onEndProvjereKnjizenja_RM_GK3Delegate = AddressOf Me.OnEndProvjereKnjizenja_RM_GK3
            End If
            If (Me.onProvjereKnjizenja_RM_GK3CompletedDelegate Is Nothing) Then
                Me.onProvjereKnjizenja_RM_GK3CompletedDelegate = AddressOf Me.OnProvjereKnjizenja_RM_GK3Completed
            End If
            ' {FirmaID, Godina, Mjesec, sMessage} fills indices 0 to 3 in the order
            ' OnBeginProvjereKnjizenja_RM_GK3 reads them. Godina and Mjesec are both Integers, so
            ' swapping them would still compile.
            Me.InvokeAsync(Me.onBeginProvjereKnjizenja_RM_GK3Delegate, New Object() {FirmaID, Godina, Mjesec, sMessage}, Me.onEndProvjereKnjizenja_RM_GK3Delegate, Me.onProvjereKnjizenja_RM_GK3CompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call that returns a Byte array. xStr and sMessage are both forwarded ByRef, so
        ''' the caller's variables receive the values written back. Here Mjesec precedes Godina, the
        ''' reverse of ProvjereKnjizenja_RM_GK3; both are Integers, so passing them in the wrong
        ''' order compiles silently.
        ''' </summary>
        Public Function Elektronski_KUFKIF(ByVal FirmaID As String, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Datum As Date, ByVal RBR As String, ByVal Vrsta As Integer, ByVal DrzavaMojaFirma As Integer, ByVal ResetRBR As Boolean, ByRef xStr As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.Elektronski_KUFKIF
            Return MyBase.Channel.Elektronski_KUFKIF(FirmaID, Mjesec, Godina, Datum, RBR, Vrsta, DrzavaMojaFirma, ResetRBR, xStr, sMessage)
        End Function
    End Class
End Namespace
