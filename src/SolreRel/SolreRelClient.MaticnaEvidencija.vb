' Exposes remote ISolreRel operations to callers in three forms: a blocking call forwarded to the
' ClientBase channel, a Begin/End pair forwarded as the IAsyncResult pattern, and an event-based
' ...Async method. The event path goes through ClientBase.InvokeAsync. InvokeAsync calls a private
' OnBegin helper that unpacks an object array into typed arguments, then an OnEnd helper that
' packs the reply and any ByRef message into a result array, then an OnCompleted helper that
' raises the matching ...Completed event. These helper delegates are created lazily on the first
' ...Async call and cached in instance fields. Each ...Async argument array and the indexes its
' OnBegin helper reads must stay in the same order.
Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls to start the work. inValues is the one-element array
        ''' built in Invalidi_EP3Async. callback and asyncState belong to ClientBase and must be
        ''' handed on unchanged, so that InvokeAsync can later call OnEndInvalidi_EP3 with the
        ''' matching IAsyncResult.
        ''' </summary>
        Private Function OnBeginInvalidi_EP3(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginInvalidi_EP3(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call started by OnBeginInvalidi_EP3 and wraps the DataSet in a one-element
        ''' array. InvokeAsync stores that array as the Results of the completion arguments, so the
        ''' DataSet sits at index 0. An exception thrown by EndInvalidi_EP3, such as a service
        ''' fault, is caught by InvokeAsync and reported through Error instead of reaching the
        ''' caller.
        ''' </summary>
        Private Function OnEndInvalidi_EP3(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndInvalidi_EP3(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after InvokeAsync completes. InvokeAsync posts it through the AsyncOperation
        ''' captured when the call started, so under a UI SynchronizationContext it runs on that
        ''' thread.
        ''' </summary>
        Private Sub OnInvalidi_EP3Completed(ByVal state As Object)
            ' Reads the hidden backing field that Visual Basic creates for the event. When no
            ' handler is attached, the cast and the event-arguments object are skipped entirely.
            If (Not (Me.Invalidi_EP3CompletedEvent) Is Nothing) Then
                ' The SendOrPostCallback signature passes state as Object, and this cast recovers
                ' the InvokeAsyncCompletedEventArgs built by InvokeAsync, which carries Results,
                ' Error, Cancelled and UserState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Copies the four values into the operation-specific argument type so handlers get
                ' a typed view of Results. The sender is this client instance, which lets one
                ' handler tell several clients apart.
                RaiseEvent Invalidi_EP3Completed(Me, New Invalidi_EP3CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. With Nothing, handlers cannot use
        ''' UserState to tell concurrent Invalidi_EP3 calls on this client apart.
        ''' </summary>
        Public Overloads Sub Invalidi_EP3Async(ByVal FirmaID As String)
            Me.Invalidi_EP3Async(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts Invalidi_EP3 without blocking and returns at once. The DataSet arrives later
        ''' through the Invalidi_EP3Completed event, and userState comes back unchanged as the
        ''' event's UserState.
        ''' </summary>
        Public Overloads Sub Invalidi_EP3Async(ByVal FirmaID As String, ByVal userState As Object)
            ' Each helper delegate is created once per client instance and reused by later calls,
            ' so repeated ...Async calls do not allocate new delegates.
            If (Me.onBeginInvalidi_EP3Delegate Is Nothing) Then
                Me.onBeginInvalidi_EP3Delegate = AddressOf Me.OnBeginInvalidi_EP3
            End If
            If (Me.onEndInvalidi_EP3Delegate Is Nothing) Then
                Me.onEndInvalidi_EP3Delegate = AddressOf Me.OnEndInvalidi_EP3
            End If
            If (Me.onInvalidi_EP3CompletedDelegate Is Nothing) Then
                Me.onInvalidi_EP3CompletedDelegate = AddressOf Me.OnInvalidi_EP3Completed
            End If
            ' Places FirmaID at element 0, the index OnBeginInvalidi_EP3 reads. InvokeAsync then
            ' calls the begin delegate, and on completion the end delegate followed by the
            ' completed delegate.
            MyBase.InvokeAsync(Me.onBeginInvalidi_EP3Delegate, New Object() {FirmaID}, Me.onEndInvalidi_EP3Delegate, Me.onInvalidi_EP3CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. The request goes through the channel that ClientBase creates on first
        ''' use, and the thread waits for the reply. Because sMessage is ByRef, after return it
        ''' holds the value the service sent back. Service faults and communication errors surface
        ''' here as exceptions.
        ''' </summary>
        Public Function UgovoriOD_GodisnjiFBH_Novi(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_GodisnjiFBH_Novi
            Return MyBase.Channel.UgovoriOD_GodisnjiFBH_Novi(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage)
        End Function
        
        ''' <summary>
        ''' The EditorBrowsable attribute hides this method from default IntelliSense listings. It
        ''' starts the call and returns an IAsyncResult that must later be passed to
        ''' EndUgovoriOD_GodisnjiFBH_Novi. The ByRef sMessage only supplies the outgoing value; the
        ''' returned value is delivered by the End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_GodisnjiFBH_Novi(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_GodisnjiFBH_Novi
            Return MyBase.Channel.BeginUgovoriOD_GodisnjiFBH_Novi(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call started by BeginUgovoriOD_GodisnjiFBH_Novi if it has not finished
        ''' yet. It then fills sMessage from the reply and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_GodisnjiFBH_Novi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_GodisnjiFBH_Novi
            Return MyBase.Channel.EndUgovoriOD_GodisnjiFBH_Novi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reverses the packing done in UgovoriOD_GodisnjiFBH_NoviAsync: index 0 is FirmaID, 1
        ''' GodinaMjesecOd, 2 GodinaMjesecDo, 3 JedanRadnik and 4 sMessage. Indexes 1 and 2 are both
        ''' Integer, and 0 and 3 are both String. Swapping either pair in one place would not fail;
        ''' it would silently send the two range bounds or the two strings in reverse.
        ''' </summary>
        Private Function OnBeginUgovoriOD_GodisnjiFBH_Novi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GodinaMjesecOd As Integer = CType(inValues(1),Integer)
            Dim GodinaMjesecDo As Integer = CType(inValues(2),Integer)
            Dim JedanRadnik As String = CType(inValues(3),String)
            ' sMessage is only sent as the request's input value here. Whatever the local holds
            ' after Begin is discarded, and the reply's value is recovered in
            ' OnEndUgovoriOD_GodisnjiFBH_Novi instead.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginUgovoriOD_GodisnjiFBH_Novi(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the two-element Results array in the order {sMessage, DataSet}. Code reading
        ''' Results therefore finds the ByRef message at index 0 and the return value at index 1.
        ''' </summary>
        Private Function OnEndUgovoriOD_GodisnjiFBH_Novi(ByVal result As System.IAsyncResult) As Object()
            ' Starts from the default for String, which is Nothing. EndUgovoriOD_GodisnjiFBH_Novi
            ' overwrites it through ByRef with the value from the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndUgovoriOD_GodisnjiFBH_Novi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Does nothing when UgovoriOD_GodisnjiFBH_NoviCompleted has no handlers. Otherwise it
        ''' wraps the completion state in UgovoriOD_GodisnjiFBH_NoviCompletedEventArgs. If the call
        ''' failed, Error is set and Results may be Nothing, and the typed arguments receive it
        ''' unchanged.
        ''' </summary>
        Private Sub OnUgovoriOD_GodisnjiFBH_NoviCompleted(ByVal state As Object)
            If (Not (Me.UgovoriOD_GodisnjiFBH_NoviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_GodisnjiFBH_NoviCompleted(Me, New UgovoriOD_GodisnjiFBH_NoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it passes Nothing, which becomes the event's UserState.
        ''' </summary>
        Public Overloads Sub UgovoriOD_GodisnjiFBH_NoviAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal sMessage As String)
            Me.UgovoriOD_GodisnjiFBH_NoviAsync(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is taken ByVal here, although it is ByRef on the blocking and Begin forms. The
        ''' value given is only sent to the service, and the returned message is read from the
        ''' completed event, not from this argument.
        ''' </summary>
        Public Overloads Sub UgovoriOD_GodisnjiFBH_NoviAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_GodisnjiFBH_NoviDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_GodisnjiFBH_NoviDelegate = AddressOf Me.OnBeginUgovoriOD_GodisnjiFBH_Novi
            End If
            If (Me.onEndUgovoriOD_GodisnjiFBH_NoviDelegate Is Nothing) Then
                Me.onEndUgovoriOD_GodisnjiFBH_NoviDelegate = AddressOf Me.OnEndUgovoriOD_GodisnjiFBH_Novi
            End If
            If (Me.onUgovoriOD_GodisnjiFBH_NoviCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_GodisnjiFBH_NoviCompletedDelegate = AddressOf Me.OnUgovoriOD_GodisnjiFBH_NoviCompleted
            End If
            ' The order of values in this array defines the indexes
            ' OnBeginUgovoriOD_GodisnjiFBH_Novi reads. The Integer values are boxed into the
            ' Object array and converted back there.
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_GodisnjiFBH_NoviDelegate, New Object() {FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage}, Me.onEndUgovoriOD_GodisnjiFBH_NoviDelegate, Me.onUgovoriOD_GodisnjiFBH_NoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's String result for FirmaID. It has no ByRef
        ''' message, so its event-based form carries a one-element Results array.
        ''' </summary>
        Public Function OsvjeziRadniStaz(ByVal FirmaID As String) As String Implements LineWin.SolreRel.ISolreRel.OsvjeziRadniStaz
            Return MyBase.Channel.OsvjeziRadniStaz(FirmaID)
        End Function
        
        ''' <summary>
        ''' Paired with EndOsvjeziRadniStaz. The callback runs when the reply arrives, and
        ''' asyncState is exposed as the AsyncState of the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOsvjeziRadniStaz(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginOsvjeziRadniStaz
            Return MyBase.Channel.BeginOsvjeziRadniStaz(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply. Calling it before the call completes blocks the thread until
        ''' the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOsvjeziRadniStaz(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndOsvjeziRadniStaz
            Return MyBase.Channel.EndOsvjeziRadniStaz(result)
        End Function
        
        ''' <summary>
        ''' Only FirmaID travels through the object array, at index 0, as packed by
        ''' OsvjeziRadniStazAsync.
        ''' </summary>
        Private Function OnBeginOsvjeziRadniStaz(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginOsvjeziRadniStaz(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element Results: index 0 is the String returned by the service.
        ''' </summary>
        Private Function OnEndOsvjeziRadniStaz(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndOsvjeziRadniStaz(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises OsvjeziRadniStazCompleted only when a handler is attached. Otherwise the
        ''' completion is dropped, and the String result is not kept anywhere on the client.
        ''' </summary>
        Private Sub OnOsvjeziRadniStazCompleted(ByVal state As Object)
            If (Not (Me.OsvjeziRadniStazCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsvjeziRadniStazCompleted(Me, New OsvjeziRadniStazCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub OsvjeziRadniStazAsync(ByVal FirmaID As String)
            Me.OsvjeziRadniStazAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three OsvjeziRadniStaz helper delegates, then hands them and the
        ''' one-element argument array to InvokeAsync, which returns without waiting.
        ''' </summary>
        Public Overloads Sub OsvjeziRadniStazAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginOsvjeziRadniStazDelegate Is Nothing) Then
                Me.onBeginOsvjeziRadniStazDelegate = AddressOf Me.OnBeginOsvjeziRadniStaz
            End If
            If (Me.onEndOsvjeziRadniStazDelegate Is Nothing) Then
                Me.onEndOsvjeziRadniStazDelegate = AddressOf Me.OnEndOsvjeziRadniStaz
            End If
            If (Me.onOsvjeziRadniStazCompletedDelegate Is Nothing) Then
                Me.onOsvjeziRadniStazCompletedDelegate = AddressOf Me.OnOsvjeziRadniStazCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginOsvjeziRadniStazDelegate, New Object() {FirmaID}, Me.onEndOsvjeziRadniStazDelegate, Me.onOsvjeziRadniStazCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with thirteen parameters: twelve are sent as input, and sMessage is both
        ''' sent and returned ByRef. The result is the service's Boolean answer. The Short
        ''' parameters only hold values from -32768 to 32767, so a larger number such as 40000
        ''' cannot be passed without narrowing at the call site.
        ''' </summary>
        Public Function DodajOsnovicuSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iOsnovica As Short, ByVal nazivOsnovice As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal plos_minuli As Short, ByVal plos_stim As Short, ByVal plos_vrsta As Short, ByVal plos_tip As Short, ByVal plos_stopa As Decimal, ByVal Godina_NoviObracun As Short, ByRef sMessage As String) As Boolean Implements LineWin.SolreRel.ISolreRel.DodajOsnovicuSvimRadnicima
            Return MyBase.Channel.DodajOsnovicuSvimRadnicima(FirmaID, uZagID, iOsnovica, nazivOsnovice, decIznos, Vrsta, plos_minuli, plos_stim, plos_vrsta, plos_tip, plos_stopa, Godina_NoviObracun, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. The ByRef sMessage here only supplies the
        ''' outgoing value; EndDodajOsnovicuSvimRadnicima delivers the returned one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDodajOsnovicuSvimRadnicima(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iOsnovica As Short, ByVal nazivOsnovice As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal plos_minuli As Short, ByVal plos_stim As Short, ByVal plos_vrsta As Short, ByVal plos_tip As Short, ByVal plos_stopa As Decimal, ByVal Godina_NoviObracun As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginDodajOsnovicuSvimRadnicima
            Return MyBase.Channel.BeginDodajOsnovicuSvimRadnicima(FirmaID, uZagID, iOsnovica, nazivOsnovice, decIznos, Vrsta, plos_minuli, plos_stim, plos_vrsta, plos_tip, plos_stopa, Godina_NoviObracun, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call: writes the returned message into sMessage and returns the Boolean.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDodajOsnovicuSvimRadnicima(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.SolreRel.ISolreRel.EndDodajOsnovicuSvimRadnicima
            Return MyBase.Channel.EndDodajOsnovicuSvimRadnicima(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the thirteen-element array in the exact order DodajOsnovicuSvimRadnicimaAsync
        ''' builds it, from index 0 (FirmaID) to index 12 (sMessage). Several neighbours share a
        ''' type: indexes 5 to 9 are all Short, and 4 and 10 are both Decimal. A reordering in
        ''' either method would send values to the wrong parameters without any error.
        ''' </summary>
        Private Function OnBeginDodajOsnovicuSvimRadnicima(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim iOsnovica As Short = CType(inValues(2),Short)
            Dim nazivOsnovice As String = CType(inValues(3),String)
            ' The Decimal arrives boxed and is converted back with its value and scale intact.
            Dim decIznos As Decimal = CType(inValues(4),Decimal)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim plos_minuli As Short = CType(inValues(6),Short)
            Dim plos_stim As Short = CType(inValues(7),Short)
            Dim plos_vrsta As Short = CType(inValues(8),Short)
            Dim plos_tip As Short = CType(inValues(9),Short)
            Dim plos_stopa As Decimal = CType(inValues(10),Decimal)
            Dim Godina_NoviObracun As Short = CType(inValues(11),Short)
            ' Last slot, index 12. Its value after the call is ignored here, and the returned
            ' message is taken in OnEndDodajOsnovicuSvimRadnicima.
            Dim sMessage As String = CType(inValues(12),String)
            Return Me.BeginDodajOsnovicuSvimRadnicima(FirmaID, uZagID, iOsnovica, nazivOsnovice, decIznos, Vrsta, plos_minuli, plos_stim, plos_vrsta, plos_tip, plos_stopa, Godina_NoviObracun, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Results order is {sMessage, Boolean}: index 0 is the message and index 1 the boxed
        ''' Boolean return.
        ''' </summary>
        Private Function OnEndDodajOsnovicuSvimRadnicima(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Boolean = Me.EndDodajOsnovicuSvimRadnicima(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds DodajOsnovicuSvimRadnicimaCompletedEventArgs only when a handler is attached. A
        ''' failed call reaches handlers through Error, not as a thrown exception.
        ''' </summary>
        Private Sub OnDodajOsnovicuSvimRadnicimaCompleted(ByVal state As Object)
            If (Not (Me.DodajOsnovicuSvimRadnicimaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent DodajOsnovicuSvimRadnicimaCompleted(Me, New DodajOsnovicuSvimRadnicimaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all thirteen values, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DodajOsnovicuSvimRadnicimaAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iOsnovica As Short, ByVal nazivOsnovice As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal plos_minuli As Short, ByVal plos_stim As Short, ByVal plos_vrsta As Short, ByVal plos_tip As Short, ByVal plos_stopa As Decimal, ByVal Godina_NoviObracun As Short, ByVal sMessage As String)
            Me.DodajOsnovicuSvimRadnicimaAsync(FirmaID, uZagID, iOsnovica, nazivOsnovice, decIznos, Vrsta, plos_minuli, plos_stim, plos_vrsta, plos_tip, plos_stopa, Godina_NoviObracun, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate setup as the other operations. The array passed to
        ''' InvokeAsync has thirteen elements, indexes 0 to 12, matched one for one by
        ''' OnBeginDodajOsnovicuSvimRadnicima.
        ''' </summary>
        Public Overloads Sub DodajOsnovicuSvimRadnicimaAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal iOsnovica As Short, ByVal nazivOsnovice As String, ByVal decIznos As Decimal, ByVal Vrsta As Short, ByVal plos_minuli As Short, ByVal plos_stim As Short, ByVal plos_vrsta As Short, ByVal plos_tip As Short, ByVal plos_stopa As Decimal, ByVal Godina_NoviObracun As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginDodajOsnovicuSvimRadnicimaDelegate Is Nothing) Then
                Me.onBeginDodajOsnovicuSvimRadnicimaDelegate = AddressOf Me.OnBeginDodajOsnovicuSvimRadnicima
            End If
            If (Me.onEndDodajOsnovicuSvimRadnicimaDelegate Is Nothing) Then
                Me.onEndDodajOsnovicuSvimRadnicimaDelegate = AddressOf Me.OnEndDodajOsnovicuSvimRadnicima
            End If
            If (Me.onDodajOsnovicuSvimRadnicimaCompletedDelegate Is Nothing) Then
                Me.onDodajOsnovicuSvimRadnicimaCompletedDelegate = AddressOf Me.OnDodajOsnovicuSvimRadnicimaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDodajOsnovicuSvimRadnicimaDelegate, New Object() {FirmaID, uZagID, iOsnovica, nazivOsnovice, decIznos, Vrsta, plos_minuli, plos_stim, plos_vrsta, plos_tip, plos_stopa, Godina_NoviObracun, sMessage}, Me.onEndDodajOsnovicuSvimRadnicimaDelegate, Me.onDodajOsnovicuSvimRadnicimaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, UserName and PlacePravo and returns a String. errMsg
        ''' is ByRef and holds the value the service sent back after the call.
        ''' </summary>
        Public Function GetUserOdjeli(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String) As String Implements LineWin.SolreRel.ISolreRel.GetUserOdjeli
            Return MyBase.Channel.GetUserOdjeli(FirmaID, UserName, PlacePravo, errMsg)
        End Function
        
        ''' <summary>
        ''' errMsg here only supplies the outgoing value; EndGetUserOdjeli returns the updated one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetUserOdjeli(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginGetUserOdjeli
            Return MyBase.Channel.BeginGetUserOdjeli(FirmaID, UserName, PlacePravo, errMsg, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetUserOdjeli(ByRef errMsg As String, ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndGetUserOdjeli
            Return MyBase.Channel.EndGetUserOdjeli(errMsg, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID, 1 UserName, 2 PlacePravo and 3 errMsg. FirmaID and UserName are both
        ''' String, so swapping them in GetUserOdjeliAsync would go unnoticed.
        ''' </summary>
        Private Function OnBeginGetUserOdjeli(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim UserName As String = CType(inValues(1),String)
            Dim PlacePravo As Short = CType(inValues(2),Short)
            Dim errMsg As String = CType(inValues(3),String)
            Return Me.BeginGetUserOdjeli(FirmaID, UserName, PlacePravo, errMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Results order is {errMsg, String result}. Both elements are String, so a reader that
        ''' mixes up index 0 and index 1 gets no type error.
        ''' </summary>
        Private Function OnEndGetUserOdjeli(ByVal result As System.IAsyncResult) As Object()
            Dim errMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndGetUserOdjeli(errMsg, result)
            Return New Object() {errMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetUserOdjeliCompleted on the captured context, but only when handlers exist.
        ''' </summary>
        Private Sub OnGetUserOdjeliCompleted(ByVal state As Object)
            If (Not (Me.GetUserOdjeliCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetUserOdjeliCompleted(Me, New GetUserOdjeliCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetUserOdjeliAsync(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByVal errMsg As String)
            Me.GetUserOdjeliAsync(FirmaID, UserName, PlacePravo, errMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Hands InvokeAsync a four-element array matching the indexes OnBeginGetUserOdjeli reads,
        ''' and returns without waiting.
        ''' </summary>
        Public Overloads Sub GetUserOdjeliAsync(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByVal errMsg As String, ByVal userState As Object)
            If (Me.onBeginGetUserOdjeliDelegate Is Nothing) Then
                Me.onBeginGetUserOdjeliDelegate = AddressOf Me.OnBeginGetUserOdjeli
            End If
            If (Me.onEndGetUserOdjeliDelegate Is Nothing) Then
                Me.onEndGetUserOdjeliDelegate = AddressOf Me.OnEndGetUserOdjeli
            End If
            If (Me.onGetUserOdjeliCompletedDelegate Is Nothing) Then
                Me.onGetUserOdjeliCompletedDelegate = AddressOf Me.OnGetUserOdjeliCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetUserOdjeliDelegate, New Object() {FirmaID, UserName, PlacePravo, errMsg}, Me.onEndGetUserOdjeliDelegate, Me.onGetUserOdjeliCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameter shape and ByRef errMsg as GetUserOdjeli, but a separate contract
        ''' operation, GetUserOdjeli_ELI, with its own Begin/End pair, helpers and completed event.
        ''' </summary>
        Public Function GetUserOdjeli_ELI(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String) As String Implements LineWin.SolreRel.ISolreRel.GetUserOdjeli_ELI
            Return MyBase.Channel.GetUserOdjeli_ELI(FirmaID, UserName, PlacePravo, errMsg)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetUserOdjeli_ELI(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByRef errMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginGetUserOdjeli_ELI
            Return MyBase.Channel.BeginGetUserOdjeli_ELI(FirmaID, UserName, PlacePravo, errMsg, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetUserOdjeli_ELI(ByRef errMsg As String, ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndGetUserOdjeli_ELI
            Return MyBase.Channel.EndGetUserOdjeli_ELI(errMsg, result)
        End Function
        
        ''' <summary>
        ''' Mirrors OnBeginGetUserOdjeli with indexes 0 to 3. It is reached through its own delegate
        ''' fields, so the two operations never share helpers.
        ''' </summary>
        Private Function OnBeginGetUserOdjeli_ELI(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim UserName As String = CType(inValues(1),String)
            Dim PlacePravo As Short = CType(inValues(2),Short)
            Dim errMsg As String = CType(inValues(3),String)
            Return Me.BeginGetUserOdjeli_ELI(FirmaID, UserName, PlacePravo, errMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results: index 0 is errMsg and index 1 the String returned by GetUserOdjeli_ELI.
        ''' </summary>
        Private Function OnEndGetUserOdjeli_ELI(ByVal result As System.IAsyncResult) As Object()
            Dim errMsg As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As String = Me.EndGetUserOdjeli_ELI(errMsg, result)
            Return New Object() {errMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetUserOdjeli_ELICompleted, not GetUserOdjeliCompleted, so handlers for one
        ''' operation never see the other's results.
        ''' </summary>
        Private Sub OnGetUserOdjeli_ELICompleted(ByVal state As Object)
            If (Not (Me.GetUserOdjeli_ELICompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetUserOdjeli_ELICompleted(Me, New GetUserOdjeli_ELICompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GetUserOdjeli_ELIAsync(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByVal errMsg As String)
            Me.GetUserOdjeli_ELIAsync(FirmaID, UserName, PlacePravo, errMsg, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the four-element array and starts the call through InvokeAsync with the _ELI
        ''' helpers.
        ''' </summary>
        Public Overloads Sub GetUserOdjeli_ELIAsync(ByVal FirmaID As String, ByVal UserName As String, ByVal PlacePravo As Short, ByVal errMsg As String, ByVal userState As Object)
            If (Me.onBeginGetUserOdjeli_ELIDelegate Is Nothing) Then
                Me.onBeginGetUserOdjeli_ELIDelegate = AddressOf Me.OnBeginGetUserOdjeli_ELI
            End If
            If (Me.onEndGetUserOdjeli_ELIDelegate Is Nothing) Then
                Me.onEndGetUserOdjeli_ELIDelegate = AddressOf Me.OnEndGetUserOdjeli_ELI
            End If
            If (Me.onGetUserOdjeli_ELICompletedDelegate Is Nothing) Then
                Me.onGetUserOdjeli_ELICompletedDelegate = AddressOf Me.OnGetUserOdjeli_ELICompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetUserOdjeli_ELIDelegate, New Object() {FirmaID, UserName, PlacePravo, errMsg}, Me.onEndGetUserOdjeli_ELIDelegate, Me.onGetUserOdjeli_ELICompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, RadnikID and the isKnjiga flag. It returns a DataSet
        ''' and sets sMessage from the reply.
        ''' </summary>
        Public Function MaticnaEvidencija(ByVal FirmaID As String, ByVal RadnikID As String, ByVal isKnjiga As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.MaticnaEvidencija
            Return MyBase.Channel.MaticnaEvidencija(FirmaID, RadnikID, isKnjiga, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginMaticnaEvidencija(ByVal FirmaID As String, ByVal RadnikID As String, ByVal isKnjiga As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginMaticnaEvidencija
            Return MyBase.Channel.BeginMaticnaEvidencija(FirmaID, RadnikID, isKnjiga, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndMaticnaEvidencija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndMaticnaEvidencija
            Return MyBase.Channel.EndMaticnaEvidencija(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 2 carries the boxed Boolean isKnjiga, converted back here. Indexes 0 and 1 are
        ''' both String, so their order must match the order in MaticnaEvidencijaAsync.
        ''' </summary>
        Private Function OnBeginMaticnaEvidencija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RadnikID As String = CType(inValues(1),String)
            Dim isKnjiga As Boolean = CType(inValues(2),Boolean)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginMaticnaEvidencija(FirmaID, RadnikID, isKnjiga, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results are {sMessage, DataSet}, with the message first.
        ''' </summary>
        Private Function OnEndMaticnaEvidencija(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndMaticnaEvidencija(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds MaticnaEvidencijaCompletedEventArgs only when a handler is attached.
        ''' </summary>
        Private Sub OnMaticnaEvidencijaCompleted(ByVal state As Object)
            If (Not (Me.MaticnaEvidencijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent MaticnaEvidencijaCompleted(Me, New MaticnaEvidencijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub MaticnaEvidencijaAsync(ByVal FirmaID As String, ByVal RadnikID As String, ByVal isKnjiga As Boolean, ByVal sMessage As String)
            Me.MaticnaEvidencijaAsync(FirmaID, RadnikID, isKnjiga, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, RadnikID, isKnjiga and sMessage in that order, then starts the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Overloads Sub MaticnaEvidencijaAsync(ByVal FirmaID As String, ByVal RadnikID As String, ByVal isKnjiga As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginMaticnaEvidencijaDelegate Is Nothing) Then
                Me.onBeginMaticnaEvidencijaDelegate = AddressOf Me.OnBeginMaticnaEvidencija
            End If
            If (Me.onEndMaticnaEvidencijaDelegate Is Nothing) Then
                Me.onEndMaticnaEvidencijaDelegate = AddressOf Me.OnEndMaticnaEvidencija
            End If
            If (Me.onMaticnaEvidencijaCompletedDelegate Is Nothing) Then
                Me.onMaticnaEvidencijaCompletedDelegate = AddressOf Me.OnMaticnaEvidencijaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginMaticnaEvidencijaDelegate, New Object() {FirmaID, RadnikID, isKnjiga, sMessage}, Me.onEndMaticnaEvidencijaDelegate, Me.onMaticnaEvidencijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends MJESEC, GODINA and DIO as Integer and Jezik and Vrijeme as
        ''' String. sMessage is ByRef and is returned along with the DataSet.
        ''' </summary>
        Public Function TimeSheet_Novi(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Vrijeme As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.TimeSheet_Novi
            Return MyBase.Channel.TimeSheet_Novi(FirmaID, MJESEC, GODINA, DIO, Jezik, Vrijeme, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts TimeSheet_Novi. The returned IAsyncResult must be passed to EndTimeSheet_Novi,
        ''' which supplies the returned sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTimeSheet_Novi(ByVal FirmaID As String, ByVal MJESEC As Integer, ByVal GODINA As Integer, ByVal DIO As Integer, ByVal Jezik As String, ByVal Vrijeme As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginTimeSheet_Novi
            Return MyBase.Channel.BeginTimeSheet_Novi(FirmaID, MJESEC, GODINA, DIO, Jezik, Vrijeme, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call, blocking if the reply has not arrived yet, then sets sMessage and
        ''' returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTimeSheet_Novi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndTimeSheet_Novi
            Return MyBase.Channel.EndTimeSheet_Novi(sMessage, result)
        End Function
        
    End Class
    
End Namespace
