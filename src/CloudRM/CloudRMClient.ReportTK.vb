' Wraps a WCF service contract in a client proxy that offers each remote operation three ways: a
' blocking call, a Begin/End pair, and an event-based XxxAsync method with a matching XxxCompleted
' event. All three paths end at MyBase.Channel. The event-based path runs through
' ClientBase.InvokeAsync. That method calls the private OnBeginXxx with the arguments packed into
' an object array, calls OnEndXxx when the reply is in to collect the outputs, and then hands them
' to OnXxxCompleted to raise the event. The class keeps one lazily created delegate field per step
' and operation, plus the event backing fields, and every operation returns a DataSet together
' with a message in sMessage.
Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Begin step of the event-based ArikalInfo_Partneri call. InvokeAsync passes in the object
        ''' array built in ArikalInfo_PartneriAsync, and this method reads it purely by position:
        ''' index 0 is FirmaID and index 5 is sMessage. The two places must therefore list the
        ''' values in the same order.
        ''' </summary>
        Private Function OnBeginArikalInfo_Partneri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType from Object converts through the Visual Basic runtime, so a slot of the wrong
            ' type is converted or throws. Two strings swapped in the packing array, such as Sifra
            ' and Partner, would pass here with no error.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DokTip_0Fakt_1Pred_2PredValidni_3Kalk As Short = CType(inValues(1),Short)
            Dim Knjizeno_0Ne_1Da_2Svi As Short = CType(inValues(2),Short)
            Dim Sifra As String = CType(inValues(3),String)
            Dim Partner As String = CType(inValues(4),String)
            ' sMessage goes to Begin only as the starting value of the ByRef argument. The value
            ' the service hands back is not read here; it arrives through
            ' OnEndArikalInfo_Partneri.
            Dim sMessage As String = CType(inValues(5),String)
            ' callback and asyncState come from InvokeAsync and are passed on unchanged, because
            ' the framework uses them to route completion back to the End step.
            Return Me.BeginArikalInfo_Partneri(FirmaID, DokTip_0Fakt_1Pred_2PredValidni_3Kalk, Knjizeno_0Ne_1Da_2Svi, Sifra, Partner, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step, called by InvokeAsync after the reply arrives. It collects the DataSet and the
        ''' returned message and packs them into the array that later becomes the Results of the
        ''' completed-event arguments.
        ''' </summary>
        Private Function OnEndArikalInfo_Partneri(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns Nothing for String. The variable needs a
            ' value before it can be passed ByRef, and the End call then supplies the service's
            ' message through it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' If the call failed, End throws here. InvokeAsync catches that exception and reports
            ' it through Error of the completed-event arguments, and the caller of
            ' ArikalInfo_PartneriAsync never sees a throw.
            Dim retVal As System.Data.DataSet = Me.EndArikalInfo_Partneri(sMessage, result)
            ' Slot 0 holds the message and slot 1 holds the DataSet, and anything reading
            ' e.Results must index them in that order.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion step. InvokeAsync posts it through the synchronization context captured when
        ''' the call started, so under a UI context the handlers run on that thread.
        ''' </summary>
        Private Sub OnArikalInfo_PartneriCompleted(ByVal state As Object)
            ' ArikalInfo_PartneriCompletedEvent is the compiler-generated backing field of the
            ' event. Testing it first skips the cast and the allocation of new arguments when
            ' nobody has subscribed.
            If (Not (Me.ArikalInfo_PartneriCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that InvokeAsync built. It carries
                ' the Results from the End step, or has Error set instead when the call failed.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged. This lets a
                ' caller's userState come back on the event and tell overlapping calls apart.
                RaiseEvent ArikalInfo_PartneriCompleted(Me, New ArikalInfo_PartneriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell apart two calls started through
        ''' this overload.
        ''' </summary>
        Public Overloads Sub ArikalInfo_PartneriAsync(ByVal FirmaID As String, ByVal DokTip_0Fakt_1Pred_2PredValidni_3Kalk As Short, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal Sifra As String, ByVal Partner As String, ByVal sMessage As String)
            Me.ArikalInfo_PartneriAsync(FirmaID, DokTip_0Fakt_1Pred_2PredValidni_3Kalk, Knjizeno_0Ne_1Da_2Svi, Sifra, Partner, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once without waiting for the service. The outcome arrives only through
        ''' ArikalInfo_PartneriCompleted, so a handler must be attached before the reply comes in or
        ''' the result is lost.
        ''' </summary>
        Public Overloads Sub ArikalInfo_PartneriAsync(ByVal FirmaID As String, ByVal DokTip_0Fakt_1Pred_2PredValidni_3Kalk As Short, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal Sifra As String, ByVal Partner As String, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on first use and cached in fields, so later calls
            ' reuse them rather than allocating new ones. These fields are shared by every call
            ' made on this client instance.
            If (Me.onBeginArikalInfo_PartneriDelegate Is Nothing) Then
                Me.onBeginArikalInfo_PartneriDelegate = AddressOf Me.OnBeginArikalInfo_Partneri
            End If
            If (Me.onEndArikalInfo_PartneriDelegate Is Nothing) Then
                Me.onEndArikalInfo_PartneriDelegate = AddressOf Me.OnEndArikalInfo_Partneri
            End If
            If (Me.onArikalInfo_PartneriCompletedDelegate Is Nothing) Then
                Me.onArikalInfo_PartneriCompletedDelegate = AddressOf Me.OnArikalInfo_PartneriCompleted
            End If
            ' This array fixes the indices that OnBeginArikalInfo_Partneri reads: FirmaID at 0,
            ' the two Short flags at 1 and 2, Sifra at 3, Partner at 4 and sMessage at 5. Adding
            ' or moving a parameter means editing both places.
            MyBase.InvokeAsync(Me.onBeginArikalInfo_PartneriDelegate, New Object() {FirmaID, DokTip_0Fakt_1Pred_2PredValidni_3Kalk, Knjizeno_0Ne_1Da_2Svi, Sifra, Partner, sMessage}, Me.onEndArikalInfo_PartneriDelegate, Me.onArikalInfo_PartneriCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits on the channel for the reply. Because sMessage is ByRef, the
        ''' caller's variable holds the service's message afterwards.
        ''' </summary>
        Public Function Report_TKV(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal BezVirtNivel As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_TKV
            Return MyBase.Channel.Report_TKV(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, BezVirtNivel, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the Begin/End pattern, hidden from IntelliSense by default. The
        ''' IAsyncResult it returns must later be passed to EndReport_TKV to obtain the DataSet and
        ''' the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_TKV(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal BezVirtNivel As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_TKV
            Return MyBase.Channel.BeginReport_TKV(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, BezVirtNivel, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Call it once with the IAsyncResult from BeginReport_TKV. It waits until the reply is in,
        ''' returns the DataSet and fills sMessage, or throws the fault the service or transport
        ''' produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_TKV(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_TKV
            Return MyBase.Channel.EndReport_TKV(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the eight values packed by Report_TKVAsync. Indices 0 and 1 are strings, 2 and 5
        ''' are Shorts, 3 and 4 are the two Dates, 6 is the Boolean and 7 is sMessage.
        ''' </summary>
        Private Function OnBeginReport_TKV(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Sklad As Short = CType(inValues(2),Short)
            ' OdDat and DoDat arrive boxed as Date and are unboxed here. Nothing in this proxy
            ' checks their order, so any rule between them is left to the service.
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim DnevnaObrada As Short = CType(inValues(5),Short)
            Dim BezVirtNivel As Boolean = CType(inValues(6),Boolean)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginReport_TKV(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, BezVirtNivel, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the finished Report_TKV call and returns sMessage at index 0 and the DataSet at
        ''' index 1, which is the layout Report_TKVCompletedEventArgs receives as Results.
        ''' </summary>
        Private Function OnEndReport_TKV(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndReport_TKV(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_TKVCompleted on the context captured by InvokeAsync, and only when at
        ''' least one handler is attached.
        ''' </summary>
        Private Sub OnReport_TKVCompleted(ByVal state As Object)
            If (Not (Me.Report_TKVCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_TKVCompleted(Me, New Report_TKVCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload below with userState Nothing, so the completed event carries no
        ''' caller token.
        ''' </summary>
        Public Overloads Sub Report_TKVAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal BezVirtNivel As Boolean, ByVal sMessage As String)
            Me.Report_TKVAsync(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, BezVirtNivel, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call runs independently. Starting several before earlier ones finish raises
        ''' Report_TKVCompleted once per call, not necessarily in call order, so userState is the
        ''' way to match each result to its request.
        ''' </summary>
        Public Overloads Sub Report_TKVAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal BezVirtNivel As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Uses the same lazy delegate caching as ArikalInfo_Partneri, but through separate
            ' fields, so each operation sets up its own three delegates.
            If (Me.onBeginReport_TKVDelegate Is Nothing) Then
                Me.onBeginReport_TKVDelegate = AddressOf Me.OnBeginReport_TKV
            End If
            If (Me.onEndReport_TKVDelegate Is Nothing) Then
                Me.onEndReport_TKVDelegate = AddressOf Me.OnEndReport_TKV
            End If
            If (Me.onReport_TKVCompletedDelegate Is Nothing) Then
                Me.onReport_TKVCompletedDelegate = AddressOf Me.OnReport_TKVCompleted
            End If
            ' Packing order fixes the indices read in OnBeginReport_TKV. For example, BezVirtNivel
            ' sits at index 6. If a Short landed in that slot, CType would convert it to Boolean,
            ' giving True for any non-zero value, with no error.
            MyBase.InvokeAsync(Me.onBeginReport_TKVDelegate, New Object() {FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, BezVirtNivel, sMessage}, Me.onEndReport_TKVDelegate, Me.onReport_TKVCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Report_TKM call. It takes the same Sklad, date pair and DnevnaObrada as
        ''' Report_TKV, adds VrstaRobe and Grupe, and returns the DataSet with sMessage set through
        ''' the ByRef parameter.
        ''' </summary>
        Public Function Report_TKM(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_TKM
            Return MyBase.Channel.Report_TKM(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for Report_TKM. Each call must be paired with exactly one EndReport_TKM on
        ''' the IAsyncResult it returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_TKM(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_TKM
            Return MyBase.Channel.BeginReport_TKM(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a Report_TKM call begun through BeginReport_TKM, handing back the DataSet and
        ''' message or throwing the fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_TKM(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_TKM
            Return MyBase.Channel.EndReport_TKM(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the nine slots packed by Report_TKMAsync. Grupe at index 7 and sMessage at index 8
        ''' are both strings, so a swap between them gets through the casts unnoticed.
        ''' </summary>
        Private Function OnBeginReport_TKM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Sklad As Short = CType(inValues(2),Short)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim DnevnaObrada As Short = CType(inValues(5),Short)
            ' DnevnaObrada at index 5 and VrstaRobe at index 6 are both Short, so exchanging them
            ' in the packing array would also go undetected.
            Dim VrstaRobe As Short = CType(inValues(6),Short)
            Dim Grupe As String = CType(inValues(7),String)
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginReport_TKM(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the same two-slot result as the other End steps: sMessage first, then the
        ''' DataSet.
        ''' </summary>
        Private Function OnEndReport_TKM(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndReport_TKM(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_TKMCompleted only when subscribed, copying Results, Error, Cancelled and
        ''' UserState unchanged.
        ''' </summary>
        Private Sub OnReport_TKMCompleted(ByVal state As Object)
            If (Not (Me.Report_TKMCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_TKMCompleted(Me, New Report_TKMCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Report_TKM with userState Nothing.
        ''' </summary>
        Public Overloads Sub Report_TKMAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByVal sMessage As String)
            Me.Report_TKMAsync(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Exceptions from the remote call do not surface from this method. They appear in Error of
        ''' the Report_TKMCompleted arguments, so handlers must check Error before reading the
        ''' results.
        ''' </summary>
        Public Overloads Sub Report_TKMAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_TKMDelegate Is Nothing) Then
                Me.onBeginReport_TKMDelegate = AddressOf Me.OnBeginReport_TKM
            End If
            If (Me.onEndReport_TKMDelegate Is Nothing) Then
                Me.onEndReport_TKMDelegate = AddressOf Me.OnEndReport_TKM
            End If
            If (Me.onReport_TKMCompletedDelegate Is Nothing) Then
                Me.onReport_TKMCompletedDelegate = AddressOf Me.OnReport_TKMCompleted
            End If
            ' The nine-element array whose order OnBeginReport_TKM mirrors index by index.
            MyBase.InvokeAsync(Me.onBeginReport_TKMDelegate, New Object() {FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage}, Me.onEndReport_TKMDelegate, Me.onReport_TKMCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Report_TKKU call. Its parameter list matches Report_TKM, so the two differ only
        ''' in which service operation the channel invokes.
        ''' </summary>
        Public Function Report_TKKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_TKKU
            Return MyBase.Channel.Report_TKKU(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for Report_TKKU, to be paired with one EndReport_TKKU on the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_TKKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_TKKU
            Return MyBase.Channel.BeginReport_TKKU(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the Report_TKKU DataSet, filling sMessage from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_TKKU(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_TKKU
            Return MyBase.Channel.EndReport_TKKU(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Uses the same nine-slot layout as OnBeginReport_TKM, indices 0 to 8. A change to one
        ''' layout does not carry over to the other and has to be repeated by hand.
        ''' </summary>
        Private Function OnBeginReport_TKKU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Sklad As Short = CType(inValues(2),Short)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim DnevnaObrada As Short = CType(inValues(5),Short)
            Dim VrstaRobe As Short = CType(inValues(6),Short)
            Dim Grupe As String = CType(inValues(7),String)
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginReport_TKKU(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage and the Report_TKKU DataSet in that order for the completed event.
        ''' </summary>
        Private Function OnEndReport_TKKU(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndReport_TKKU(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_TKKUCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_TKKUCompleted(ByVal state As Object)
            If (Not (Me.Report_TKKUCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_TKKUCompleted(Me, New Report_TKKUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Report_TKKU with userState Nothing.
        ''' </summary>
        Public Overloads Sub Report_TKKUAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByVal sMessage As String)
            Me.Report_TKKUAsync(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the DataSet and message reach handlers through Report_TKKUCompleted.
        ''' </summary>
        Public Overloads Sub Report_TKKUAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal VrstaRobe As Short, ByVal Grupe As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_TKKUDelegate Is Nothing) Then
                Me.onBeginReport_TKKUDelegate = AddressOf Me.OnBeginReport_TKKU
            End If
            If (Me.onEndReport_TKKUDelegate Is Nothing) Then
                Me.onEndReport_TKKUDelegate = AddressOf Me.OnEndReport_TKKU
            End If
            If (Me.onReport_TKKUCompletedDelegate Is Nothing) Then
                Me.onReport_TKKUCompletedDelegate = AddressOf Me.OnReport_TKKUCompleted
            End If
            ' The element order must match the indices read in OnBeginReport_TKKU.
            MyBase.InvokeAsync(Me.onBeginReport_TKKUDelegate, New Object() {FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, VrstaRobe, Grupe, sMessage}, Me.onEndReport_TKKUDelegate, Me.onReport_TKKUCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Report_TKU call, the shortest of the report signatures. It has no VrstaRobe,
        ''' Grupe or BezVirtNivel, so sMessage moves up to the seventh argument.
        ''' </summary>
        Public Function Report_TKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_TKU
            Return MyBase.Channel.Report_TKU(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for Report_TKU, to be paired with one EndReport_TKU on the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_TKU(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_TKU
            Return MyBase.Channel.BeginReport_TKU(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the Report_TKU reply and returns its DataSet, filling sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_TKU(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_TKU
            Return MyBase.Channel.EndReport_TKU(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads seven slots, with sMessage at index 6. In OnBeginReport_TKV the same index holds a
        ''' Boolean, so code copied between these methods needs its indices checked again.
        ''' </summary>
        Private Function OnBeginReport_TKU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Sklad As Short = CType(inValues(2),Short)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim DnevnaObrada As Short = CType(inValues(5),Short)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginReport_TKU(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage and the Report_TKU DataSet for the completed event.
        ''' </summary>
        Private Function OnEndReport_TKU(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndReport_TKU(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_TKUCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnReport_TKUCompleted(ByVal state As Object)
            If (Not (Me.Report_TKUCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_TKUCompleted(Me, New Report_TKUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Report_TKU with userState Nothing.
        ''' </summary>
        Public Overloads Sub Report_TKUAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal sMessage As String)
            Me.Report_TKUAsync(FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its delegates in fields of its own, separate from the other operations.
        ''' </summary>
        Public Overloads Sub Report_TKUAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_TKUDelegate Is Nothing) Then
                Me.onBeginReport_TKUDelegate = AddressOf Me.OnBeginReport_TKU
            End If
            If (Me.onEndReport_TKUDelegate Is Nothing) Then
                Me.onEndReport_TKUDelegate = AddressOf Me.OnEndReport_TKU
            End If
            If (Me.onReport_TKUCompletedDelegate Is Nothing) Then
                Me.onReport_TKUCompletedDelegate = AddressOf Me.OnReport_TKUCompleted
            End If
            ' Seven elements, in the order OnBeginReport_TKU unpacks them.
            MyBase.InvokeAsync(Me.onBeginReport_TKUDelegate, New Object() {FirmaID, Jezik, Sklad, OdDat, DoDat, DnevnaObrada, sMessage}, Me.onEndReport_TKUDelegate, Me.onReport_TKUCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking RM_Statistika call. Unlike the Report_TK operations it takes no Sklad or dates,
        ''' only the flags Knjizeno_0Ne_1Da_2Svi, isPredracuni and VS_Minus1Sva, and it returns a
        ''' DataSet with sMessage.
        ''' </summary>
        Public Function RM_Statistika(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.RM_Statistika
            Return MyBase.Channel.RM_Statistika(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for RM_Statistika, to be paired with one EndRM_Statistika on the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRM_Statistika(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginRM_Statistika
            Return MyBase.Channel.BeginRM_Statistika(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the RM_Statistika reply, returns its DataSet and fills sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRM_Statistika(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndRM_Statistika
            Return MyBase.Channel.EndRM_Statistika(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads six slots: a Short at 2, a Boolean at 3 and a Short at 4. CType converts a boxed
        ''' Short to Boolean rather than failing, so mixing up slots 2 and 3 yields True for any
        ''' non-zero value instead of an error.
        ''' </summary>
        Private Function OnBeginRM_Statistika(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Knjizeno_0Ne_1Da_2Svi As Short = CType(inValues(2),Short)
            Dim isPredracuni As Boolean = CType(inValues(3),Boolean)
            Dim VS_Minus1Sva As Short = CType(inValues(4),Short)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginRM_Statistika(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage and the DataSet in that order for RM_StatistikaCompleted.
        ''' </summary>
        Private Function OnEndRM_Statistika(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndRM_Statistika(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises RM_StatistikaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnRM_StatistikaCompleted(ByVal state As Object)
            If (Not (Me.RM_StatistikaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent RM_StatistikaCompleted(Me, New RM_StatistikaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts RM_Statistika with userState Nothing.
        ''' </summary>
        Public Overloads Sub RM_StatistikaAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal sMessage As String)
            Me.RM_StatistikaAsync(FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; failures show up later as Error in the completed event, not as
        ''' exceptions here.
        ''' </summary>
        Public Overloads Sub RM_StatistikaAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Knjizeno_0Ne_1Da_2Svi As Short, ByVal isPredracuni As Boolean, ByVal VS_Minus1Sva As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginRM_StatistikaDelegate Is Nothing) Then
                Me.onBeginRM_StatistikaDelegate = AddressOf Me.OnBeginRM_Statistika
            End If
            If (Me.onEndRM_StatistikaDelegate Is Nothing) Then
                Me.onEndRM_StatistikaDelegate = AddressOf Me.OnEndRM_Statistika
            End If
            If (Me.onRM_StatistikaCompletedDelegate Is Nothing) Then
                Me.onRM_StatistikaCompletedDelegate = AddressOf Me.OnRM_StatistikaCompleted
            End If
            ' Six elements, in the order OnBeginRM_Statistika unpacks them.
            MyBase.InvokeAsync(Me.onBeginRM_StatistikaDelegate, New Object() {FirmaID, Jezik, Knjizeno_0Ne_1Da_2Svi, isPredracuni, VS_Minus1Sva, sMessage}, Me.onEndRM_StatistikaDelegate, Me.onRM_StatistikaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Report_Nalozi call taking NizNaloga as a single String. The proxy passes it on
        ''' untouched, so any format it must follow is set by the service.
        ''' </summary>
        Public Function Report_Nalozi(ByVal FirmaID As String, ByVal Jezik As String, ByVal NizNaloga As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_Nalozi
            Return MyBase.Channel.Report_Nalozi(FirmaID, Jezik, NizNaloga, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for Report_Nalozi, to be paired with one EndReport_Nalozi on the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_Nalozi(ByVal FirmaID As String, ByVal Jezik As String, ByVal NizNaloga As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_Nalozi
            Return MyBase.Channel.BeginReport_Nalozi(FirmaID, Jezik, NizNaloga, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the Report_Nalozi reply and returns its DataSet, filling sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_Nalozi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_Nalozi
            Return MyBase.Channel.EndReport_Nalozi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads four slots, and FirmaID, Jezik, NizNaloga and sMessage are all strings, so no cast
        ''' can catch a reordering.
        ''' </summary>
        Private Function OnBeginReport_Nalozi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim NizNaloga As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginReport_Nalozi(FirmaID, Jezik, NizNaloga, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage and the Report_Nalozi DataSet in that order for the completed event.
        ''' </summary>
        Private Function OnEndReport_Nalozi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndReport_Nalozi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_NaloziCompleted only when a handler is attached, passing the call's
        ''' outcome through unchanged.
        ''' </summary>
        Private Sub OnReport_NaloziCompleted(ByVal state As Object)
            If (Not (Me.Report_NaloziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_NaloziCompleted(Me, New Report_NaloziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts Report_Nalozi by forwarding to the overload that also takes userState, passing
        ''' Nothing for it.
        ''' </summary>
        Public Overloads Sub Report_NaloziAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal NizNaloga As String, ByVal sMessage As String)
            Me.Report_NaloziAsync(FirmaID, Jezik, NizNaloga, sMessage, Nothing)
        End Sub
        
    End Class
    
End Namespace
