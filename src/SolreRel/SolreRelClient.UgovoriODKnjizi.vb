' Client-side WCF proxy operations for the ISolreRel contract. Operations here forward to the
' service channel in up to three forms: a blocking call, a Begin/End pair, and an event-based
' Async method. In the event form, an Async overload caches three delegates on first use and hands
' them to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin helper to unpack the boxed
' argument array, then the OnEnd helper to gather results into an Object array, and finally the
' OnCompleted helper, which raises the matching Completed event. The array built in each Async
' method and the indexes read in its OnBegin helper must agree in order. For operations with a
' ByRef message, the OnEnd array puts the message first and the return value second.
Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Called by InvokeAsync once the remote call finishes. It completes the call through
        ''' EndUgovoriOD_GodisnjiFBH and packs the ByRef message and the DataSet into the results
        ''' array that the completed event receives.
        ''' </summary>
        Private Function OnEndUgovoriOD_GodisnjiFBH(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet
            ' GetDefaultValueForInitialization gives the variable a defined starting value before
            ' it is passed ByRef. The value that End writes back replaces it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            retVal = Me.EndUgovoriOD_GodisnjiFBH(sMessage, result)
            ' Index 0 is the message and index 1 is the DataSet, so code reading the completed
            ' event's results depends on this order.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs as the completion callback that InvokeAsync posts through the AsyncOperation it
        ''' created for the call. Handlers therefore run on the synchronization context captured
        ''' when the Async method was called, such as a UI thread.
        ''' </summary>
        Private Sub OnUgovoriOD_GodisnjiFBHCompleted(ByVal state As Object)
            ' Reads the event's hidden backing field, so the event args are not built when nobody
            ' has subscribed.
            If (Not (Me.UgovoriOD_GodisnjiFBHCompletedEvent) Is Nothing) Then
                ' The state is the InvokeAsyncCompletedEventArgs built by InvokeAsync. When End
                ' threw, Error holds the exception and Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' The typed args wrap the same results array, error, cancel flag and user state. A
                ' failed call therefore reaches the handler as Error rather than as a thrown
                ' exception.
                RaiseEvent UgovoriOD_GodisnjiFBHCompleted(Me, New UgovoriOD_GodisnjiFBHCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. Use the overload taking
        ''' userState to tell overlapping calls apart in the handler.
        ''' </summary>
        Public Overloads Sub UgovoriOD_GodisnjiFBHAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal AUG As Boolean, ByVal sMessage As String)
            Me.UgovoriOD_GodisnjiFBHAsync(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, AUG, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The DataSet and message arrive only through the
        ''' UgovoriOD_GodisnjiFBHCompleted event, and sMessage here is only sent as input.
        ''' </summary>
        Public Overloads Sub UgovoriOD_GodisnjiFBHAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal AUG As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in a field, so later
            ' calls reuse the same instances.
            If (Me.onBeginUgovoriOD_GodisnjiFBHDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_GodisnjiFBHDelegate = AddressOf Me.OnBeginUgovoriOD_GodisnjiFBH
            End If
            If (Me.onEndUgovoriOD_GodisnjiFBHDelegate Is Nothing) Then
                Me.onEndUgovoriOD_GodisnjiFBHDelegate = AddressOf Me.OnEndUgovoriOD_GodisnjiFBH
            End If
            If (Me.onUgovoriOD_GodisnjiFBHCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_GodisnjiFBHCompletedDelegate = AddressOf Me.OnUgovoriOD_GodisnjiFBHCompleted
            End If
            ' The array order fixes what the begin delegate receives: FirmaID at 0, GodinaMjesecOd
            ' at 1, GodinaMjesecDo at 2, JedanRadnik at 3, AUG at 4 and sMessage at 5. The Integer
            ' and Boolean values are boxed.
            Me.InvokeAsync(Me.onBeginUgovoriOD_GodisnjiFBHDelegate, New Object() {FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, AUG, sMessage}, Me.onEndUgovoriOD_GodisnjiFBHDelegate, Me.onUgovoriOD_GodisnjiFBHCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call in which the calling thread waits for the service reply and gets the
        ''' DataSet directly. A failure surfaces here as an exception.
        ''' </summary>
        Public Function UgovoriOD_PopulateGridVirmana(ByVal FirmaID As String, ByVal iFilter As Short) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_PopulateGridVirmana
            Return MyBase.Channel.UgovoriOD_PopulateGridVirmana(FirmaID, iFilter)
        End Function
        
        ''' <summary>
        ''' The Advanced attribute hides this from the default editor completion list. It starts the
        ''' call and returns at once, and the callback is invoked when the reply is ready.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_PopulateGridVirmana(ByVal FirmaID As String, ByVal iFilter As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_PopulateGridVirmana
            Return MyBase.Channel.BeginUgovoriOD_PopulateGridVirmana(FirmaID, iFilter, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult returned by BeginUgovoriOD_PopulateGridVirmana and returns the
        ''' DataSet, or raises the error from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_PopulateGridVirmana(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_PopulateGridVirmana
            Return MyBase.Channel.EndUgovoriOD_PopulateGridVirmana(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in UgovoriOD_PopulateGridVirmanaAsync. For example, {"F1", 2S}
        ''' yields FirmaID "F1" and iFilter 2.
        ''' </summary>
        Private Function OnBeginUgovoriOD_PopulateGridVirmana(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' The Async overload boxes iFilter as a Short, so converting index 1 back to Short
            ' loses nothing.
            Dim iFilter As Short = CType(inValues(1),Short)
            Return Me.BeginUgovoriOD_PopulateGridVirmana(FirmaID, iFilter, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef parameter, the results array holds only the DataSet at index 0.
        ''' </summary>
        Private Function OnEndUgovoriOD_PopulateGridVirmana(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet
            retVal = Me.EndUgovoriOD_PopulateGridVirmana(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises UgovoriOD_PopulateGridVirmanaCompleted only when a handler is attached, using the
        ''' completion state built by InvokeAsync.
        ''' </summary>
        Private Sub OnUgovoriOD_PopulateGridVirmanaCompleted(ByVal state As Object)
            If (Not (Me.UgovoriOD_PopulateGridVirmanaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_PopulateGridVirmanaCompleted(Me, New UgovoriOD_PopulateGridVirmanaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub UgovoriOD_PopulateGridVirmanaAsync(ByVal FirmaID As String, ByVal iFilter As Short)
            Me.UgovoriOD_PopulateGridVirmanaAsync(FirmaID, iFilter, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of the DataSet query. It follows the same caching and InvokeAsync path
        ''' as the other Async methods, with a two-element argument array.
        ''' </summary>
        Public Overloads Sub UgovoriOD_PopulateGridVirmanaAsync(ByVal FirmaID As String, ByVal iFilter As Short, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_PopulateGridVirmanaDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_PopulateGridVirmanaDelegate = AddressOf Me.OnBeginUgovoriOD_PopulateGridVirmana
            End If
            If (Me.onEndUgovoriOD_PopulateGridVirmanaDelegate Is Nothing) Then
                Me.onEndUgovoriOD_PopulateGridVirmanaDelegate = AddressOf Me.OnEndUgovoriOD_PopulateGridVirmana
            End If
            If (Me.onUgovoriOD_PopulateGridVirmanaCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_PopulateGridVirmanaCompletedDelegate = AddressOf Me.OnUgovoriOD_PopulateGridVirmanaCompleted
            End If
            ' FirmaID goes at index 0 and iFilter at index 1, the positions that
            ' OnBeginUgovoriOD_PopulateGridVirmana reads.
            Me.InvokeAsync(Me.onBeginUgovoriOD_PopulateGridVirmanaDelegate, New Object() {FirmaID, iFilter}, Me.onEndUgovoriOD_PopulateGridVirmanaDelegate, Me.onUgovoriOD_PopulateGridVirmanaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID and the xNizID string and returns the service's string
        ''' reply unchanged.
        ''' </summary>
        Public Function UgovoriOD_Knjizi(ByVal FirmaID As String, ByVal xNizID As String) As String Implements LineWin.SolreRel.ISolreRel.UgovoriOD_Knjizi
            Return MyBase.Channel.UgovoriOD_Knjizi(FirmaID, xNizID)
        End Function
        
        ''' <summary>
        ''' Begin half of the operation. The asyncState passed here comes back on the returned
        ''' IAsyncResult for use in the callback.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_Knjizi(ByVal FirmaID As String, ByVal xNizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_Knjizi
            Return MyBase.Channel.BeginUgovoriOD_Knjizi(FirmaID, xNizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginUgovoriOD_Knjizi and returns the reply string, or
        ''' raises the call's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_Knjizi(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_Knjizi
            Return MyBase.Channel.EndUgovoriOD_Knjizi(result)
        End Function
        
        ''' <summary>
        ''' Both arguments are strings, so swapping indexes 0 and 1 here or in UgovoriOD_KnjiziAsync
        ''' would still compile and would send FirmaID as xNizID.
        ''' </summary>
        Private Function OnBeginUgovoriOD_Knjizi(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizID As String = CType(inValues(1),String)
            Return Me.BeginUgovoriOD_Knjizi(FirmaID, xNizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single string reply at index 0 of the results array.
        ''' </summary>
        Private Function OnEndUgovoriOD_Knjizi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String
            retVal = Me.EndUgovoriOD_Knjizi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Turns the InvokeAsync completion state into UgovoriOD_KnjiziCompletedEventArgs and
        ''' raises the event when a handler is attached.
        ''' </summary>
        Private Sub OnUgovoriOD_KnjiziCompleted(ByVal state As Object)
            If (Not (Me.UgovoriOD_KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_KnjiziCompleted(Me, New UgovoriOD_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub UgovoriOD_KnjiziAsync(ByVal FirmaID As String, ByVal xNizID As String)
            Me.UgovoriOD_KnjiziAsync(FirmaID, xNizID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completed delegates on first use, then starts the call. The
        ''' method returns before the service replies.
        ''' </summary>
        Public Overloads Sub UgovoriOD_KnjiziAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_KnjiziDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_KnjiziDelegate = AddressOf Me.OnBeginUgovoriOD_Knjizi
            End If
            If (Me.onEndUgovoriOD_KnjiziDelegate Is Nothing) Then
                Me.onEndUgovoriOD_KnjiziDelegate = AddressOf Me.OnEndUgovoriOD_Knjizi
            End If
            If (Me.onUgovoriOD_KnjiziCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_KnjiziCompletedDelegate = AddressOf Me.OnUgovoriOD_KnjiziCompleted
            End If
            ' The array order FirmaID, xNizID matches the reads in OnBeginUgovoriOD_Knjizi.
            Me.InvokeAsync(Me.onBeginUgovoriOD_KnjiziDelegate, New Object() {FirmaID, xNizID}, Me.onEndUgovoriOD_KnjiziDelegate, Me.onUgovoriOD_KnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same signature as UgovoriOD_Knjizi, but it calls the separate PelriTec operation on the
        ''' channel.
        ''' </summary>
        Public Function UgovoriOD_Knjizi_PelriTec(ByVal FirmaID As String, ByVal xNizID As String) As String Implements LineWin.SolreRel.ISolreRel.UgovoriOD_Knjizi_PelriTec
            Return MyBase.Channel.UgovoriOD_Knjizi_PelriTec(FirmaID, xNizID)
        End Function
        
        ''' <summary>
        ''' Starts the PelriTec call, handing callback and asyncState to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_Knjizi_PelriTec(ByVal FirmaID As String, ByVal xNizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_Knjizi_PelriTec
            Return MyBase.Channel.BeginUgovoriOD_Knjizi_PelriTec(FirmaID, xNizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string reply for an IAsyncResult from BeginUgovoriOD_Knjizi_PelriTec, or
        ''' raises the call's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_Knjizi_PelriTec(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_Knjizi_PelriTec
            Return MyBase.Channel.EndUgovoriOD_Knjizi_PelriTec(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID at index 0 and xNizID at index 1 from the array built in
        ''' UgovoriOD_Knjizi_PelriTecAsync.
        ''' </summary>
        Private Function OnBeginUgovoriOD_Knjizi_PelriTec(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizID As String = CType(inValues(1),String)
            Return Me.BeginUgovoriOD_Knjizi_PelriTec(FirmaID, xNizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the string reply at index 0 for the completed event args.
        ''' </summary>
        Private Function OnEndUgovoriOD_Knjizi_PelriTec(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String
            retVal = Me.EndUgovoriOD_Knjizi_PelriTec(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises UgovoriOD_Knjizi_PelriTecCompleted with the results, error, cancel flag and user
        ''' state from InvokeAsync.
        ''' </summary>
        Private Sub OnUgovoriOD_Knjizi_PelriTecCompleted(ByVal state As Object)
            If (Not (Me.UgovoriOD_Knjizi_PelriTecCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_Knjizi_PelriTecCompleted(Me, New UgovoriOD_Knjizi_PelriTecCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state.
        ''' </summary>
        Public Overloads Sub UgovoriOD_Knjizi_PelriTecAsync(ByVal FirmaID As String, ByVal xNizID As String)
            Me.UgovoriOD_Knjizi_PelriTecAsync(FirmaID, xNizID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds its own three delegates, separate from those of UgovoriOD_Knjizi, so this
        ''' operation's completion raises only its own event.
        ''' </summary>
        Public Overloads Sub UgovoriOD_Knjizi_PelriTecAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_Knjizi_PelriTecDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_Knjizi_PelriTecDelegate = AddressOf Me.OnBeginUgovoriOD_Knjizi_PelriTec
            End If
            If (Me.onEndUgovoriOD_Knjizi_PelriTecDelegate Is Nothing) Then
                Me.onEndUgovoriOD_Knjizi_PelriTecDelegate = AddressOf Me.OnEndUgovoriOD_Knjizi_PelriTec
            End If
            If (Me.onUgovoriOD_Knjizi_PelriTecCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_Knjizi_PelriTecCompletedDelegate = AddressOf Me.OnUgovoriOD_Knjizi_PelriTecCompleted
            End If
            ' Both values are strings, FirmaID then xNizID, so this order must match
            ' OnBeginUgovoriOD_Knjizi_PelriTec by hand.
            Me.InvokeAsync(Me.onBeginUgovoriOD_Knjizi_PelriTecDelegate, New Object() {FirmaID, xNizID}, Me.onEndUgovoriOD_Knjizi_PelriTecDelegate, Me.onUgovoriOD_Knjizi_PelriTecCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking four-string call. VN and KontoPrelazni are sent after FirmaID and xNizID, and
        ''' the string reply is returned as is.
        ''' </summary>
        Public Function UgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal FirmaID As String, ByVal xNizID As String, ByVal VN As String, ByVal KontoPrelazni As String) As String Implements LineWin.SolreRel.ISolreRel.UgovoriOD_Knjizi_PelriTec_Prenos_Placanje
            Return MyBase.Channel.UgovoriOD_Knjizi_PelriTec_Prenos_Placanje(FirmaID, xNizID, VN, KontoPrelazni)
        End Function
        
        ''' <summary>
        ''' Begin half of the four-argument operation. Parameters follow the blocking call's order,
        ''' then come callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal FirmaID As String, ByVal xNizID As String, ByVal VN As String, ByVal KontoPrelazni As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje
            Return MyBase.Channel.BeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(FirmaID, xNizID, VN, KontoPrelazni, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the string reply for the IAsyncResult from the matching Begin call, or raises
        ''' the call's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje
            Return MyBase.Channel.EndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the boxed arguments plus its own callback and state. It only
        ''' unpacks the values and forwards them to the public Begin method.
        ''' </summary>
        Private Function OnBeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The order 0 to 3 mirrors the array in
            ' UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeAsync: FirmaID, xNizID, VN,
            ' KontoPrelazni.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizID As String = CType(inValues(1),String)
            Dim VN As String = CType(inValues(2),String)
            Dim KontoPrelazni As String = CType(inValues(3),String)
            ' callback and asyncState are the ones InvokeAsync supplied. The caller's userState is
            ' returned separately in the completed event args.
            Return Me.BeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(FirmaID, xNizID, VN, KontoPrelazni, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the single string reply at index 0, since this operation has no ByRef message.
        ''' </summary>
        Private Function OnEndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String
            retVal = Me.EndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the completed event with the results, error, cancel flag and user state taken
        ''' from the completion state.
        ''' </summary>
        Private Sub OnUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompleted(ByVal state As Object)
            If (Not (Me.UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompleted(Me, New UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal VN As String, ByVal KontoPrelazni As String)
            Me.UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeAsync(FirmaID, xNizID, VN, KontoPrelazni, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based start of the four-string operation. The caller learns the outcome only
        ''' through UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompleted.
        ''' </summary>
        Public Overloads Sub UgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeAsync(ByVal FirmaID As String, ByVal xNizID As String, ByVal VN As String, ByVal KontoPrelazni As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate = AddressOf Me.OnBeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje
            End If
            If (Me.onEndUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate Is Nothing) Then
                Me.onEndUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate = AddressOf Me.OnEndUgovoriOD_Knjizi_PelriTec_Prenos_Placanje
            End If
            If (Me.onUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompletedDelegate = AddressOf Me.OnUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompleted
            End If
            ' All four values are strings. Reordering this array or the reads in
            ' OnBeginUgovoriOD_Knjizi_PelriTec_Prenos_Placanje would send them to the wrong
            ' parameters without any type error.
            Me.InvokeAsync(Me.onBeginUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate, New Object() {FirmaID, xNizID, VN, KontoPrelazni}, Me.onEndUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate, Me.onUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a byte array. Because sMessage is ByRef, the value passed in is
        ''' sent and the service's message is written back into the caller's variable.
        ''' </summary>
        Public Function UgovoriOD_ExportAUG1031(ByVal FirmaID As String, ByVal sNiz As String, ByVal augTip As Short, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.UgovoriOD_ExportAUG1031
            Return MyBase.Channel.UgovoriOD_ExportAUG1031(FirmaID, sNiz, augTip, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half, with augTip as a Short and sMessage taken ByRef.
        ''' OnEndUgovoriOD_ExportAUG1031 reads the returned message from the End call, not from this
        ''' argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_ExportAUG1031(ByVal FirmaID As String, ByVal sNiz As String, ByVal augTip As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_ExportAUG1031
            Return MyBase.Channel.BeginUgovoriOD_ExportAUG1031(FirmaID, sNiz, augTip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult. End fills it with the service's message while
        ''' returning the byte array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_ExportAUG1031(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_ExportAUG1031
            Return MyBase.Channel.EndUgovoriOD_ExportAUG1031(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks four values in the order FirmaID, sNiz, augTip, sMessage. Index 2 is converted
        ''' to Short, which fails at run time if a non-numeric string sits there.
        ''' </summary>
        Private Function OnBeginUgovoriOD_ExportAUG1031(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sNiz As String = CType(inValues(1),String)
            Dim augTip As Short = CType(inValues(2),Short)
            ' This local holds only the input message, and it is not read again after Begin.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginUgovoriOD_ExportAUG1031(FirmaID, sNiz, augTip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the export and returns {message, bytes}, with the message written by End at
        ''' index 0 and the byte array at index 1.
        ''' </summary>
        Private Function OnEndUgovoriOD_ExportAUG1031(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the type's default and is overwritten by End through the ByRef argument.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte()
            retVal = Me.EndUgovoriOD_ExportAUG1031(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises UgovoriOD_ExportAUG1031Completed if subscribed. After a failed call Results is
        ''' Nothing, so neither the message nor the bytes are available.
        ''' </summary>
        Private Sub OnUgovoriOD_ExportAUG1031Completed(ByVal state As Object)
            If (Not (Me.UgovoriOD_ExportAUG1031CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_ExportAUG1031Completed(Me, New UgovoriOD_ExportAUG1031CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload passing Nothing as the user state.
        ''' </summary>
        Public Overloads Sub UgovoriOD_ExportAUG1031Async(ByVal FirmaID As String, ByVal sNiz As String, ByVal augTip As Short, ByVal sMessage As String)
            Me.UgovoriOD_ExportAUG1031Async(FirmaID, sNiz, augTip, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the export without blocking. sMessage is ByVal here and is only sent, because the
        ''' returned message arrives in the completed event's results.
        ''' </summary>
        Public Overloads Sub UgovoriOD_ExportAUG1031Async(ByVal FirmaID As String, ByVal sNiz As String, ByVal augTip As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_ExportAUG1031Delegate Is Nothing) Then
                Me.onBeginUgovoriOD_ExportAUG1031Delegate = AddressOf Me.OnBeginUgovoriOD_ExportAUG1031
            End If
            If (Me.onEndUgovoriOD_ExportAUG1031Delegate Is Nothing) Then
                Me.onEndUgovoriOD_ExportAUG1031Delegate = AddressOf Me.OnEndUgovoriOD_ExportAUG1031
            End If
            If (Me.onUgovoriOD_ExportAUG1031CompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_ExportAUG1031CompletedDelegate = AddressOf Me.OnUgovoriOD_ExportAUG1031Completed
            End If
            ' augTip is boxed as a Short at index 2, matching the CType to Short in
            ' OnBeginUgovoriOD_ExportAUG1031. sMessage sits last at index 3.
            Me.InvokeAsync(Me.onBeginUgovoriOD_ExportAUG1031Delegate, New Object() {FirmaID, sNiz, augTip, sMessage}, Me.onEndUgovoriOD_ExportAUG1031Delegate, Me.onUgovoriOD_ExportAUG1031CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking export without a type argument. It returns the bytes and writes the service's
        ''' message back into the caller's sMessage.
        ''' </summary>
        Public Function UgovoriOD_ExportASD1032(ByVal FirmaID As String, ByVal sNiz As String, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.UgovoriOD_ExportASD1032
            Return MyBase.Channel.UgovoriOD_ExportASD1032(FirmaID, sNiz, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of this export, with callback and asyncState following the ByRef message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriOD_ExportASD1032(ByVal FirmaID As String, ByVal sNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_ExportASD1032
            Return MyBase.Channel.BeginUgovoriOD_ExportASD1032(FirmaID, sNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes this export by filling sMessage and returning the byte array, or raises the
        ''' call's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriOD_ExportASD1032(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_ExportASD1032
            Return MyBase.Channel.EndUgovoriOD_ExportASD1032(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three-element array with FirmaID at 0, sNiz at 1 and the input message at 2, as built in
        ''' UgovoriOD_ExportASD1032Async.
        ''' </summary>
        Private Function OnBeginUgovoriOD_ExportASD1032(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sNiz As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginUgovoriOD_ExportASD1032(FirmaID, sNiz, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same result layout as the AUG export: the message at index 0 and the byte array at index
        ''' 1.
        ''' </summary>
        Private Function OnEndUgovoriOD_ExportASD1032(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte()
            retVal = Me.EndUgovoriOD_ExportASD1032(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises UgovoriOD_ExportASD1032Completed only when a handler is attached.
        ''' </summary>
        Private Sub OnUgovoriOD_ExportASD1032Completed(ByVal state As Object)
            If (Not (Me.UgovoriOD_ExportASD1032CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_ExportASD1032Completed(Me, New UgovoriOD_ExportASD1032CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with a Nothing user state.
        ''' </summary>
        Public Overloads Sub UgovoriOD_ExportASD1032Async(ByVal FirmaID As String, ByVal sNiz As String, ByVal sMessage As String)
            Me.UgovoriOD_ExportASD1032Async(FirmaID, sNiz, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form of this export. The delegates for this operation are cached on the
        ''' first call.
        ''' </summary>
        Public Overloads Sub UgovoriOD_ExportASD1032Async(ByVal FirmaID As String, ByVal sNiz As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_ExportASD1032Delegate Is Nothing) Then
                Me.onBeginUgovoriOD_ExportASD1032Delegate = AddressOf Me.OnBeginUgovoriOD_ExportASD1032
            End If
            If (Me.onEndUgovoriOD_ExportASD1032Delegate Is Nothing) Then
                Me.onEndUgovoriOD_ExportASD1032Delegate = AddressOf Me.OnEndUgovoriOD_ExportASD1032
            End If
            If (Me.onUgovoriOD_ExportASD1032CompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_ExportASD1032CompletedDelegate = AddressOf Me.OnUgovoriOD_ExportASD1032Completed
            End If
            ' All three values are strings, so their order here and the reads in
            ' OnBeginUgovoriOD_ExportASD1032 must be kept in step by hand.
            Me.InvokeAsync(Me.onBeginUgovoriOD_ExportASD1032Delegate, New Object() {FirmaID, sNiz, sMessage}, Me.onEndUgovoriOD_ExportASD1032Delegate, Me.onUgovoriOD_ExportASD1032CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that needs only FirmaID. It returns a byte array and writes the service
        ''' message back through sMessage.
        ''' </summary>
        Public Function Statistika_Osnovice(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Statistika_Osnovice
            Return MyBase.Channel.Statistika_Osnovice(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half, which sends the ByRef message as input. Its returned value comes from
        ''' EndStatistika_Osnovice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_Osnovice(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginStatistika_Osnovice
            Return MyBase.Channel.BeginStatistika_Osnovice(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call with the IAsyncResult from BeginStatistika_Osnovice, filling sMessage
        ''' and returning the bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_Osnovice(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndStatistika_Osnovice
            Return MyBase.Channel.EndStatistika_Osnovice(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID at index 0 and the input message at index 1.
        ''' </summary>
        Private Function OnBeginStatistika_Osnovice(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginStatistika_Osnovice(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {message, bytes}: as with the exports, index 0 is the message End wrote and
        ''' index 1 is the byte array.
        ''' </summary>
        Private Function OnEndStatistika_Osnovice(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte()
            retVal = Me.EndStatistika_Osnovice(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Statistika_OsnoviceCompleted with the InvokeAsync outcome when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnStatistika_OsnoviceCompleted(ByVal state As Object)
            If (Not (Me.Statistika_OsnoviceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_OsnoviceCompleted(Me, New Statistika_OsnoviceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as the user state, through the overload that also takes
        ''' userState.
        ''' </summary>
        Public Overloads Sub Statistika_OsnoviceAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Statistika_OsnoviceAsync(FirmaID, sMessage, Nothing)
        End Sub
        
    End Class
    
End Namespace
