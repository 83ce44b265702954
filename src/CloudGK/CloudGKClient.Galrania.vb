' Forwards remote service operations through a WCF client channel. For most operations it offers a
' blocking call, a Begin/End pair and an event-based Async form. Blocking and Begin/End methods
' pass straight through to Channel. Each Async form packs its arguments into an object array and
' hands three delegates to InvokeAsync. InvokeAsync calls the OnBegin handler to unpack the array
' and start the call, then the OnEnd handler to finish it and pack the reply, then the OnCompleted
' handler, which raises the matching Completed event. Each Async method and its OnBegin handler
' must agree on the array's index order.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Starts Galrania_1 without blocking. InvokeAsync runs OnEndGalrania_1 once the reply
        ''' arrives and then OnGalrania_1Completed, so the outcome is only ever seen through that
        ''' chain and never returned here.
        ''' </summary>
        Public Overloads Sub Galrania_1Async(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal uzmiZAKK As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegate fields is filled only while it is still Nothing. The
            ' first call creates the delegate, and every later call on this client reuses it
            ' instead of allocating a new one.
            If (Me.onBeginGalrania_1Delegate Is Nothing) Then
                Me.onBeginGalrania_1Delegate = AddressOf Me.OnBeginGalrania_1
            End If
            If (Me.onEndGalrania_1Delegate Is Nothing) Then
                Me.onEndGalrania_1Delegate = AddressOf Me.OnEndGalrania_1
            End If
            If (Me.onGalrania_1CompletedDelegate Is Nothing) Then
                Me.onGalrania_1CompletedDelegate = AddressOf Me.OnGalrania_1Completed
            End If
            ' OnBeginGalrania_1 receives this five-item array as inValues, which fixes its index
            ' order to FirmaID, OdDat, DoDat, uzmiZAKK, sMessage. This is the same layout as
            ' Galrania_2Async without TB and NazivFirme.
            MyBase.InvokeAsync(Me.onBeginGalrania_1Delegate, New Object() {FirmaID, OdDat, DoDat, uzmiZAKK, sMessage}, Me.onEndGalrania_1Delegate, Me.onGalrania_1CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits on Channel for the reply. Because sMessage is ByRef all the way
        ''' to the channel, the service's message is written back into the caller's own variable.
        ''' Service faults and communication failures come back as exceptions thrown from this call.
        ''' </summary>
        Public Function Galrania_2(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal TB As String, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.Galrania_2
            Return Me.Channel.Galrania_2(FirmaID, OdDat, DoDat, TB, NazivFirme, uzmiZAKK, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts Galrania_2 and returns at once. The returned IAsyncResult must later be passed to
        ''' EndGalrania_2 to get the bytes, and callback runs when the reply is ready.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGalrania_2(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal TB As String, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGalrania_2
            Return Me.Channel.BeginGalrania_2(FirmaID, OdDat, DoDat, TB, NazivFirme, uzmiZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call this once, with the IAsyncResult returned by BeginGalrania_2. The message argument
        ''' is written here from the reply, not by the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGalrania_2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndGalrania_2
            ' Completes the call for this IAsyncResult. A fault returned by the service is thrown
            ' from here, not from BeginGalrania_2.
            Return Me.Channel.EndGalrania_2(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin handler that InvokeAsync calls with the array built in Galrania_2Async. With
        ''' Option Strict On, each element needs an explicit CType back to its parameter type. An
        ''' element that cannot be converted throws InvalidCastException before any request is sent.
        ''' </summary>
        Private Function OnBeginGalrania_2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim TB As String = CType(inValues(3),String)
            Dim NazivFirme As String = CType(inValues(4),String)
            Dim uzmiZAKK As Boolean = CType(inValues(5),Boolean)
            ' This local is passed ByRef into BeginGalrania_2, but anything written back to it is
            ' dropped when the method returns. The reply message is read only in OnEndGalrania_2.
            Dim sMessage As String = CType(inValues(6),String)
            ' The callback and asyncState arriving here belong to InvokeAsync. Completion is
            ' therefore routed back to OnEndGalrania_2, not to any callback the caller supplied.
            Return Me.BeginGalrania_2(FirmaID, OdDat, DoDat, TB, NazivFirme, uzmiZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler that InvokeAsync runs once the reply is in. Whatever array it returns
        ''' becomes e.Results for the completed handler.
        ''' </summary>
        Private Function OnEndGalrania_2(ByVal result As System.IAsyncResult) As Object()
            ' The message is an output only on this path. It starts at the default for String and
            ' EndGalrania_2 fills it from the reply, so whatever the caller passed into
            ' Galrania_2Async never reaches the completed event.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' If the service faulted, this line throws and the return below is never reached.
            ' InvokeAsync then records the exception as the completed event's Error.
            Dim retVal As Byte() = Me.EndGalrania_2(sMessage, result)
            ' The order, sMessage then retVal, becomes the layout of e.Results that
            ' OnGalrania_2Completed hands to Galrania_2CompletedEventArgs. Swapping the two changes
            ' what that class receives at each index.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completed handler. InvokeAsync posts it through the asynchronous operation it created
        ''' when Galrania_2Async was called. In an application with a synchronization context, such
        ''' as a UI thread, the handlers therefore run on the thread that started the call.
        ''' </summary>
        Private Sub OnGalrania_2Completed(ByVal state As Object)
            ' Galrania_2CompletedEvent is the hidden field behind the Galrania_2Completed event.
            ' It is Nothing while no handler is attached, and then the results are dropped without
            ' building event args.
            If (Not (Me.Galrania_2CompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completed arguments as the state object. Their Results
                ' are the array built in OnEndGalrania_2, or Nothing when the call failed.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are passed on unchanged. UserState is whatever
                ' the caller gave the long Async overload, or Nothing when the short overload was
                ' used.
                RaiseEvent Galrania_2Completed(Me, New Galrania_2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here sMessage is ByVal, unlike in Galrania_2, so the caller's variable is never updated.
        ''' The service's message comes back only inside the completed event's results.
        ''' </summary>
        Public Overloads Sub Galrania_2Async(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal TB As String, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByVal sMessage As String)
            ' Passes Nothing as userState. Handlers cannot tell apart overlapping calls made
            ' through this overload by their UserState.
            Me.Galrania_2Async(FirmaID, OdDat, DoDat, TB, NazivFirme, uzmiZAKK, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as Galrania_1Async. Once set, the three fields keep their
        ''' delegates for the life of this client instance.
        ''' </summary>
        Public Overloads Sub Galrania_2Async(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal TB As String, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGalrania_2Delegate Is Nothing) Then
                Me.onBeginGalrania_2Delegate = AddressOf Me.OnBeginGalrania_2
            End If
            If (Me.onEndGalrania_2Delegate Is Nothing) Then
                Me.onEndGalrania_2Delegate = AddressOf Me.OnEndGalrania_2
            End If
            If (Me.onGalrania_2CompletedDelegate Is Nothing) Then
                Me.onGalrania_2CompletedDelegate = AddressOf Me.OnGalrania_2Completed
            End If
            ' This array's order is the contract with OnBeginGalrania_2, which reads index 0 as
            ' FirmaID through index 6 as sMessage. Adding or moving a parameter means changing
            ' both places together.
            MyBase.InvokeAsync(Me.onBeginGalrania_2Delegate, New Object() {FirmaID, OdDat, DoDat, TB, NazivFirme, uzmiZAKK, sMessage}, Me.onEndGalrania_2Delegate, Me.onGalrania_2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Like Galrania_2, but with no TB parameter and a DataSet result instead of bytes. The
        ''' service's message again comes back through the ByRef sMessage.
        ''' </summary>
        Public Function Galrania_3(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Galrania_3
            Return Me.Channel.Galrania_3(FirmaID, OdDat, DoDat, NazivFirme, uzmiZAKK, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form of Galrania_3. It needs a matching EndGalrania_3 call, with the same
        ''' IAsyncResult, to obtain both the DataSet and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGalrania_3(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGalrania_3
            Return Me.Channel.BeginGalrania_3(FirmaID, OdDat, DoDat, NazivFirme, uzmiZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult must come from BeginGalrania_3. Both outputs are read from that one
        ''' reply here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGalrania_3(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGalrania_3
            Return Me.Channel.EndGalrania_3(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 3 here is NazivFirme, whereas OnBeginGalrania_2 reads TB at index 3. The two
        ''' handlers therefore cannot share an array layout.
        ''' </summary>
        Private Function OnBeginGalrania_3(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NazivFirme As String = CType(inValues(3),String)
            Dim uzmiZAKK As Boolean = CType(inValues(4),Boolean)
            ' Whatever BeginGalrania_3 writes back through this ByRef local is lost when the
            ' method returns. OnEndGalrania_3 takes the message from the reply instead.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginGalrania_3(FirmaID, OdDat, DoDat, NazivFirme, uzmiZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler whose array puts sMessage at index 0 and the DataSet at index 1.
        ''' Galrania_3CompletedEventArgs is built from that layout.
        ''' </summary>
        Private Function OnEndGalrania_3(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' EndGalrania_3 fills both the DataSet and the message from the same reply. Before the
            ' call, sMessage holds only the default for String.
            Dim retVal As System.Data.DataSet = Me.EndGalrania_3(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' For example, with one handler attached and a faulted call, this raises
        ''' Galrania_3Completed once, with Error set and Results Nothing.
        ''' </summary>
        Private Sub OnGalrania_3Completed(ByVal state As Object)
            If (Not (Me.Galrania_3CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Galrania_3Completed(Me, New Galrania_3CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState. The sMessage argument is sent with the
        ''' request, but the completed event reports the message from the reply, not this value.
        ''' </summary>
        Public Overloads Sub Galrania_3Async(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByVal sMessage As String)
            Me.Galrania_3Async(FirmaID, OdDat, DoDat, NazivFirme, uzmiZAKK, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking Galrania_3, nothing is returned here. The DataSet can be obtained
        ''' only from the Galrania_3Completed event.
        ''' </summary>
        Public Overloads Sub Galrania_3Async(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NazivFirme As String, ByVal uzmiZAKK As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGalrania_3Delegate Is Nothing) Then
                Me.onBeginGalrania_3Delegate = AddressOf Me.OnBeginGalrania_3
            End If
            If (Me.onEndGalrania_3Delegate Is Nothing) Then
                Me.onEndGalrania_3Delegate = AddressOf Me.OnEndGalrania_3
            End If
            If (Me.onGalrania_3CompletedDelegate Is Nothing) Then
                Me.onGalrania_3CompletedDelegate = AddressOf Me.OnGalrania_3Completed
            End If
            ' OnBeginGalrania_3 reads this six-item array as FirmaID, OdDat, DoDat, NazivFirme,
            ' uzmiZAKK, sMessage. It has no TB entry, unlike Galrania_2.
            MyBase.InvokeAsync(Me.onBeginGalrania_3Delegate, New Object() {FirmaID, OdDat, DoDat, NazivFirme, uzmiZAKK, sMessage}, Me.onEndGalrania_3Delegate, Me.onGalrania_3CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no return value and no ByRef output. Success is signalled only by
        ''' returning without an exception.
        ''' </summary>
        Public Sub Galrania_Update_Virman(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Tekst As String) Implements LineWin.CloudGK.ICloudGK.Galrania_Update_Virman
            Me.Channel.Galrania_Update_Virman(FirmaID, GKM_ID, Tekst)
        End Sub
        
        ''' <summary>
        ''' Begin form of the update. EndGalrania_Update_Virman is still needed to complete the call
        ''' and to observe any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGalrania_Update_Virman(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Tekst As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGalrania_Update_Virman
            Return Me.Channel.BeginGalrania_Update_Virman(FirmaID, GKM_ID, Tekst, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing on success. A fault from the service surfaces as an exception thrown
        ''' from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndGalrania_Update_Virman(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndGalrania_Update_Virman
            Me.Channel.EndGalrania_Update_Virman(result)
        End Sub
        
        ''' <summary>
        ''' GKM_ID arrives as the Integer that Galrania_Update_VirmanAsync boxed at index 1. CType
        ''' returns that same value.
        ''' </summary>
        Private Function OnBeginGalrania_Update_Virman(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GKM_ID As Integer = CType(inValues(1),Integer)
            Dim Tekst As String = CType(inValues(2),String)
            Return Me.BeginGalrania_Update_Virman(FirmaID, GKM_ID, Tekst, callback, asyncState)
        End Function
        
        Private Function OnEndGalrania_Update_Virman(ByVal result As System.IAsyncResult) As Object()
            ' Called only to complete the call and to surface any fault. InvokeAsync turns such a
            ' fault into the Error of the completed event.
            Me.EndGalrania_Update_Virman(result)
            ' Galrania_Update_Virman returns no value and has no ByRef parameter, so there is
            ' nothing to pack and Nothing is returned. That is why the completed event below
            ' carries plain AsyncCompletedEventArgs without Results.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Handlers of Galrania_Update_VirmanCompleted learn of success only from Error being
        ''' Nothing and Cancelled being False.
        ''' </summary>
        Private Sub OnGalrania_Update_VirmanCompleted(ByVal state As Object)
            If (Not (Me.Galrania_Update_VirmanCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Galrania_Update_VirmanCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Galrania_Update_VirmanAsync(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Tekst As String)
            Me.Galrania_Update_VirmanAsync(FirmaID, GKM_ID, Tekst, Nothing)
        End Sub
        
        Public Overloads Sub Galrania_Update_VirmanAsync(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Tekst As String, ByVal userState As Object)
            If (Me.onBeginGalrania_Update_VirmanDelegate Is Nothing) Then
                Me.onBeginGalrania_Update_VirmanDelegate = AddressOf Me.OnBeginGalrania_Update_Virman
            End If
            If (Me.onEndGalrania_Update_VirmanDelegate Is Nothing) Then
                Me.onEndGalrania_Update_VirmanDelegate = AddressOf Me.OnEndGalrania_Update_Virman
            End If
            If (Me.onGalrania_Update_VirmanCompletedDelegate Is Nothing) Then
                Me.onGalrania_Update_VirmanCompletedDelegate = AddressOf Me.OnGalrania_Update_VirmanCompleted
            End If
            ' The three values go in the order FirmaID, GKM_ID, Tekst, which matches indexes 0 to
            ' 2 as read by OnBeginGalrania_Update_Virman.
            MyBase.InvokeAsync(Me.onBeginGalrania_Update_VirmanDelegate, New Object() {FirmaID, GKM_ID, Tekst}, Me.onEndGalrania_Update_VirmanDelegate, Me.onGalrania_Update_VirmanCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call whose only output is the String it returns. This operation has no ByRef
        ''' message.
        ''' </summary>
        Public Function SS_StorniranjeNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal UserGodina As Integer) As String Implements LineWin.CloudGK.ICloudGK.SS_StorniranjeNaloga
            Return Me.Channel.SS_StorniranjeNaloga(FirmaID, VN, Nalog, DatNalog, UserGodina)
        End Function
        
        ''' <summary>
        ''' Begin form. The String result is available only from EndSS_StorniranjeNaloga, called
        ''' with the IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_StorniranjeNaloga(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal UserGodina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSS_StorniranjeNaloga
            Return Me.Channel.BeginSS_StorniranjeNaloga(FirmaID, VN, Nalog, DatNalog, UserGodina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's String from the reply that belongs to this IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_StorniranjeNaloga(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndSS_StorniranjeNaloga
            Return Me.Channel.EndSS_StorniranjeNaloga(result)
        End Function
        
        ''' <summary>
        ''' DatNalog is at index 3 and UserGodina at index 4. Both are value types that
        ''' SS_StorniranjeNalogaAsync boxed and that are converted back here.
        ''' </summary>
        Private Function OnBeginSS_StorniranjeNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim UserGodina As Integer = CType(inValues(4),Integer)
            Return Me.BeginSS_StorniranjeNaloga(FirmaID, VN, Nalog, DatNalog, UserGodina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With a ByRef message, the message takes index 0 and the result index 1. Here there is
        ''' none, so the returned String sits alone at index 0.
        ''' </summary>
        Private Function OnEndSS_StorniranjeNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSS_StorniranjeNaloga(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' SS_StorniranjeNalogaCompletedEventArgs receives the one-element array from
        ''' OnEndSS_StorniranjeNaloga as its Results, or Nothing if the call failed.
        ''' </summary>
        Private Sub OnSS_StorniranjeNalogaCompleted(ByVal state As Object)
            If (Not (Me.SS_StorniranjeNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_StorniranjeNalogaCompleted(Me, New SS_StorniranjeNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SS_StorniranjeNalogaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal UserGodina As Integer)
            Me.SS_StorniranjeNalogaAsync(FirmaID, VN, Nalog, DatNalog, UserGodina, Nothing)
        End Sub
        
        Public Overloads Sub SS_StorniranjeNalogaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal UserGodina As Integer, ByVal userState As Object)
            If (Me.onBeginSS_StorniranjeNalogaDelegate Is Nothing) Then
                Me.onBeginSS_StorniranjeNalogaDelegate = AddressOf Me.OnBeginSS_StorniranjeNaloga
            End If
            If (Me.onEndSS_StorniranjeNalogaDelegate Is Nothing) Then
                Me.onEndSS_StorniranjeNalogaDelegate = AddressOf Me.OnEndSS_StorniranjeNaloga
            End If
            If (Me.onSS_StorniranjeNalogaCompletedDelegate Is Nothing) Then
                Me.onSS_StorniranjeNalogaCompletedDelegate = AddressOf Me.OnSS_StorniranjeNalogaCompleted
            End If
            ' The array order FirmaID, VN, Nalog, DatNalog, UserGodina must match the indexes read
            ' in OnBeginSS_StorniranjeNaloga. Reordering one side alone shifts every argument
            ' after the change.
            MyBase.InvokeAsync(Me.onBeginSS_StorniranjeNalogaDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, UserGodina}, Me.onEndSS_StorniranjeNalogaDelegate, Me.onSS_StorniranjeNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FirmaID and Tekst and waits for the service's String reply. Faults are thrown from
        ''' this call.
        ''' </summary>
        Public Function LogEvent(ByVal FirmaID As String, ByVal Tekst As String) As String Implements LineWin.CloudGK.ICloudGK.LogEvent
            Return Me.Channel.LogEvent(FirmaID, Tekst)
        End Function
        
        ''' <summary>
        ''' Begin form. It must be paired with EndLogEvent, called with the returned IAsyncResult,
        ''' to get the reply String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLogEvent(ByVal FirmaID As String, ByVal Tekst As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginLogEvent
            Return Me.Channel.BeginLogEvent(FirmaID, Tekst, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLogEvent(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndLogEvent
            Return Me.Channel.EndLogEvent(result)
        End Function
        
        ''' <summary>
        ''' Two-element layout: FirmaID at index 0 and Tekst at index 1, as packed in LogEventAsync.
        ''' </summary>
        Private Function OnBeginLogEvent(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Tekst As String = CType(inValues(1),String)
            Return Me.BeginLogEvent(FirmaID, Tekst, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply String becomes index 0 of the Results that LogEventCompletedEventArgs
        ''' receives.
        ''' </summary>
        Private Function OnEndLogEvent(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLogEvent(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' When no handler is attached to LogEventCompleted, the reply of an Async LogEvent is not
        ''' seen by any code.
        ''' </summary>
        Private Sub OnLogEventCompleted(ByVal state As Object)
            If (Not (Me.LogEventCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent LogEventCompleted(Me, New LogEventCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LogEventAsync(ByVal FirmaID As String, ByVal Tekst As String)
            Me.LogEventAsync(FirmaID, Tekst, Nothing)
        End Sub
        
        Public Overloads Sub LogEventAsync(ByVal FirmaID As String, ByVal Tekst As String, ByVal userState As Object)
            If (Me.onBeginLogEventDelegate Is Nothing) Then
                Me.onBeginLogEventDelegate = AddressOf Me.OnBeginLogEvent
            End If
            If (Me.onEndLogEventDelegate Is Nothing) Then
                Me.onEndLogEventDelegate = AddressOf Me.OnEndLogEvent
            End If
            If (Me.onLogEventCompletedDelegate Is Nothing) Then
                Me.onLogEventCompletedDelegate = AddressOf Me.OnLogEventCompleted
            End If
            ' The array order FirmaID then Tekst is the contract with OnBeginLogEvent.
            MyBase.InvokeAsync(Me.onBeginLogEventDelegate, New Object() {FirmaID, Tekst}, Me.onEndLogEventDelegate, Me.onLogEventCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's String. DecIznos travels as a Decimal and
        ''' KupDob as a Short.
        ''' </summary>
        Public Function Zatvaranje_SplitUplata(ByVal FirmaID As String, ByVal ID As Integer, ByVal DecIznos As Decimal, ByVal KupDob As Short) As String Implements LineWin.CloudGK.ICloudGK.Zatvaranje_SplitUplata
            Return Me.Channel.Zatvaranje_SplitUplata(FirmaID, ID, DecIznos, KupDob)
        End Function
        
        ''' <summary>
        ''' Begin form. The String reply is read in EndZatvaranje_SplitUplata, using the
        ''' IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZatvaranje_SplitUplata(ByVal FirmaID As String, ByVal ID As Integer, ByVal DecIznos As Decimal, ByVal KupDob As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginZatvaranje_SplitUplata
            Return Me.Channel.BeginZatvaranje_SplitUplata(FirmaID, ID, DecIznos, KupDob, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns the String from the reply. A service fault is thrown from
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZatvaranje_SplitUplata(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndZatvaranje_SplitUplata
            Return Me.Channel.EndZatvaranje_SplitUplata(result)
        End Function
        
        ''' <summary>
        ''' Four-element layout: FirmaID, ID, DecIznos, KupDob at indexes 0 to 3.
        ''' </summary>
        Private Function OnBeginZatvaranje_SplitUplata(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim DecIznos As Decimal = CType(inValues(2),Decimal)
            ' Zatvaranje_SplitUplataAsync boxed a Short at index 3, so converting back to Short
            ' returns the same value.
            Dim KupDob As Short = CType(inValues(3),Short)
            Return Me.BeginZatvaranje_SplitUplata(FirmaID, ID, DecIznos, KupDob, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String result is the only entry, at index 0.
        ''' </summary>
        Private Function OnEndZatvaranje_SplitUplata(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndZatvaranje_SplitUplata(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Zatvaranje_SplitUplataCompletedEventArgs is given the one-element array, or Nothing when
        ''' the call failed.
        ''' </summary>
        Private Sub OnZatvaranje_SplitUplataCompleted(ByVal state As Object)
            If (Not (Me.Zatvaranje_SplitUplataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Zatvaranje_SplitUplataCompleted(Me, New Zatvaranje_SplitUplataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Zatvaranje_SplitUplataAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal DecIznos As Decimal, ByVal KupDob As Short)
            Me.Zatvaranje_SplitUplataAsync(FirmaID, ID, DecIznos, KupDob, Nothing)
        End Sub
        
        Public Overloads Sub Zatvaranje_SplitUplataAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal DecIznos As Decimal, ByVal KupDob As Short, ByVal userState As Object)
            If (Me.onBeginZatvaranje_SplitUplataDelegate Is Nothing) Then
                Me.onBeginZatvaranje_SplitUplataDelegate = AddressOf Me.OnBeginZatvaranje_SplitUplata
            End If
            If (Me.onEndZatvaranje_SplitUplataDelegate Is Nothing) Then
                Me.onEndZatvaranje_SplitUplataDelegate = AddressOf Me.OnEndZatvaranje_SplitUplata
            End If
            If (Me.onZatvaranje_SplitUplataCompletedDelegate Is Nothing) Then
                Me.onZatvaranje_SplitUplataCompletedDelegate = AddressOf Me.OnZatvaranje_SplitUplataCompleted
            End If
            ' Four values in the order that OnBeginZatvaranje_SplitUplata reads them: FirmaID, ID,
            ' DecIznos, KupDob.
            MyBase.InvokeAsync(Me.onBeginZatvaranje_SplitUplataDelegate, New Object() {FirmaID, ID, DecIznos, KupDob}, Me.onEndZatvaranje_SplitUplataDelegate, Me.onZatvaranje_SplitUplataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' NizVN is passed through as one string without any parsing here. Like Galrania_3, the call
        ''' returns a DataSet and a ByRef message from a single reply.
        ''' </summary>
        Public Function GKPrometNaloga(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizVN As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GKPrometNaloga
            ' Waits for the reply. Through the ByRef sMessage, the service's message overwrites
            ' the caller's variable.
            Return Me.Channel.GKPrometNaloga(FirmaID, OdDat, DoDat, NizVN, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form. The DataSet and the message are both taken later from EndGKPrometNaloga.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKPrometNaloga(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizVN As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKPrometNaloga
            Return Me.Channel.BeginGKPrometNaloga(FirmaID, OdDat, DoDat, NizVN, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills sMessage and returns the DataSet from the reply that belongs to this IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKPrometNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGKPrometNaloga
            Return Me.Channel.EndGKPrometNaloga(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 4 is sMessage, the last of the five entries, after NizVN at index 3.
        ''' </summary>
        Private Function OnBeginGKPrometNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizVN As String = CType(inValues(3),String)
            ' This local only fills the ByRef slot of BeginGKPrometNaloga. The message that
            ' reaches the completed event is read in OnEndGKPrometNaloga.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginGKPrometNaloga(FirmaID, OdDat, DoDat, NizVN, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts from the default for String, so the message in Results is exactly what
        ''' EndGKPrometNaloga writes from the reply.
        ''' </summary>
        Private Function OnEndGKPrometNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndGKPrometNaloga(sMessage, result)
            ' Uses the same {message, DataSet} layout as the other operations that return a
            ' DataSet. GKPrometNalogaCompletedEventArgs reads this layout.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises GKPrometNalogaCompleted only when a handler is attached. The state object is
        ''' InvokeAsync's completed arguments.
        ''' </summary>
        Private Sub OnGKPrometNalogaCompleted(ByVal state As Object)
            If (Not (Me.GKPrometNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKPrometNalogaCompleted(Me, New GKPrometNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in this overload. The caller's value goes out with the request, and
        ''' the reply's message comes back only in the event.
        ''' </summary>
        Public Overloads Sub GKPrometNalogaAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizVN As String, ByVal sMessage As String)
            Me.GKPrometNalogaAsync(FirmaID, OdDat, DoDat, NizVN, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy setup of three delegates, followed by one InvokeAsync call.
        ''' </summary>
        Public Overloads Sub GKPrometNalogaAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizVN As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGKPrometNalogaDelegate Is Nothing) Then
                Me.onBeginGKPrometNalogaDelegate = AddressOf Me.OnBeginGKPrometNaloga
            End If
            If (Me.onEndGKPrometNalogaDelegate Is Nothing) Then
                Me.onEndGKPrometNalogaDelegate = AddressOf Me.OnEndGKPrometNaloga
            End If
            If (Me.onGKPrometNalogaCompletedDelegate Is Nothing) Then
                Me.onGKPrometNalogaCompletedDelegate = AddressOf Me.OnGKPrometNalogaCompleted
            End If
            ' Five values in the order FirmaID, OdDat, DoDat, NizVN, sMessage, matching the
            ' indexes read by OnBeginGKPrometNaloga.
            MyBase.InvokeAsync(Me.onBeginGKPrometNalogaDelegate, New Object() {FirmaID, OdDat, DoDat, NizVN, sMessage}, Me.onEndGKPrometNalogaDelegate, Me.onGKPrometNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a single Integer Godina instead of a date range. It returns a DataSet and writes
        ''' the service's message into the caller's ByRef sMessage.
        ''' </summary>
        Public Function ProvjereKnjizenja_RM_GK(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.ProvjereKnjizenja_RM_GK
            Return Me.Channel.ProvjereKnjizenja_RM_GK(FirmaID, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form. The DataSet and the message are both obtained from
        ''' EndProvjereKnjizenja_RM_GK.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjereKnjizenja_RM_GK(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginProvjereKnjizenja_RM_GK
            Return Me.Channel.BeginProvjereKnjizenja_RM_GK(FirmaID, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call, fills sMessage from the reply and returns the DataSet. A service
        ''' fault is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProvjereKnjizenja_RM_GK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndProvjereKnjizenja_RM_GK
            Return Me.Channel.EndProvjereKnjizenja_RM_GK(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three-element layout: FirmaID, Godina, sMessage at indexes 0 to 2.
        ''' </summary>
        Private Function OnBeginProvjereKnjizenja_RM_GK(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            ' Only fills the ByRef slot of BeginProvjereKnjizenja_RM_GK. Anything written back to
            ' it is discarded when this method returns.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginProvjereKnjizenja_RM_GK(FirmaID, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts the message at the default for String, then lets EndProvjereKnjizenja_RM_GK fill
        ''' it from the reply.
        ''' </summary>
        Private Function OnEndProvjereKnjizenja_RM_GK(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndProvjereKnjizenja_RM_GK(sMessage, result)
            ' The {sMessage, DataSet} order matches the other operations that return both a
            ' message and a DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
    End Class
    
End Namespace
