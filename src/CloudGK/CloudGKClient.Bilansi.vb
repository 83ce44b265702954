' Gives client code access to the general-ledger service operations over the WCF channel held by
' ClientBase: manual linking and splitting of entries, risk analysis, income statement, balance
' sheet and annual forms. Each operation can be called in three ways. The plain method blocks and
' returns the reply, and the Begin/End pair exposes the channel's IAsyncResult pattern. The Async
' overloads pass an Object array and three cached delegates to ClientBase.InvokeAsync, which calls
' OnBegin to unpack the array and start the call, then OnEnd to finish it and box any result, then
' OnCompleted to raise the Completed event. The order of values packed in each Async overload must
' match the indexes its OnBegin method reads back.
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Returns only after the service replies; a service fault or communication failure
        ''' surfaces as an exception from this call, since the operation has no return value to
        ''' carry it.
        ''' </summary>
        Public Sub GK_Rucno_Update_Vezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer) Implements LineWin.CloudGK.ICloudGK.GK_Rucno_Update_Vezni
            MyBase.Channel.GK_Rucno_Update_Vezni(FirmaID, GKMID, VezniID)
        End Sub
        
        ''' <summary>
        ''' Starts the same operation without blocking; callback runs when the reply arrives and
        ''' asyncState travels inside the returned IAsyncResult. The attribute keeps the method out
        ''' of default IntelliSense listings, so the event-based Async overload is what callers see
        ''' first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_Rucno_Update_Vezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_Rucno_Update_Vezni
            Return MyBase.Channel.BeginGK_Rucno_Update_Vezni(FirmaID, GKMID, VezniID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called with the IAsyncResult from BeginGK_Rucno_Update_Vezni even though nothing
        ''' is returned, because this is where the channel rethrows any error from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndGK_Rucno_Update_Vezni(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndGK_Rucno_Update_Vezni
            MyBase.Channel.EndGK_Rucno_Update_Vezni(result)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built in GK_Rucno_Update_VezniAsync, so slot 0 is
        ''' FirmaID, slot 1 GKMID and slot 2 VezniID. GKMID and VezniID share a type, so swapping
        ''' them in the packing array would raise no conversion error and would send the two IDs
        ''' reversed.
        ''' </summary>
        Private Function OnBeginGK_Rucno_Update_Vezni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GKMID As Integer = CType(inValues(1),Integer)
            Dim VezniID As Integer = CType(inValues(2),Integer)
            Return Me.BeginGK_Rucno_Update_Vezni(FirmaID, GKMID, VezniID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation has no result, so this returns Nothing and InvokeAsync carries Nothing as
        ''' Results; that is why the completion handler raises a plain AsyncCompletedEventArgs
        ''' instead of a typed one.
        ''' </summary>
        Private Function OnEndGK_Rucno_Update_Vezni(ByVal result As System.IAsyncResult) As Object()
            Me.EndGK_Rucno_Update_Vezni(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' ClientBase runs this after the call ends, posted to the synchronization context captured
        ''' when GK_Rucno_Update_VezniAsync was called, so a WinForms or WPF handler runs on the UI
        ''' thread. state is the InvokeAsyncCompletedEventArgs built by InvokeAsync.
        ''' </summary>
        Private Sub OnGK_Rucno_Update_VezniCompleted(ByVal state As Object)
            ' The event's implicit backing field is Nothing while no handler is attached; in that
            ' case the outcome, including any error, is dropped without notice.
            If (Not (Me.GK_Rucno_Update_VezniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' A failed call is reported here through e.Error, not as an exception on the
                ' caller's thread; e.Cancelled and e.UserState are copied across unchanged.
                RaiseEvent GK_Rucno_Update_VezniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience form with no user state; the only way to learn the outcome is the
        ''' GK_Rucno_Update_VezniCompleted event.
        ''' </summary>
        Public Overloads Sub GK_Rucno_Update_VezniAsync(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer)
            Me.GK_Rucno_Update_VezniAsync(FirmaID, GKMID, VezniID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back as UserState in the completed event, which lets one handler tell
        ''' apart several calls that are in flight at once.
        ''' </summary>
        Public Overloads Sub GK_Rucno_Update_VezniAsync(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal userState As Object)
            ' The three delegates are created on the first call and kept in fields of this client
            ' instance, so later calls reuse them instead of allocating new ones.
            If (Me.onBeginGK_Rucno_Update_VezniDelegate Is Nothing) Then
                Me.onBeginGK_Rucno_Update_VezniDelegate = AddressOf Me.OnBeginGK_Rucno_Update_Vezni
            End If
            If (Me.onEndGK_Rucno_Update_VezniDelegate Is Nothing) Then
                Me.onEndGK_Rucno_Update_VezniDelegate = AddressOf Me.OnEndGK_Rucno_Update_Vezni
            End If
            If (Me.onGK_Rucno_Update_VezniCompletedDelegate Is Nothing) Then
                Me.onGK_Rucno_Update_VezniCompletedDelegate = AddressOf Me.OnGK_Rucno_Update_VezniCompleted
            End If
            ' Packs the arguments in the order OnBeginGK_Rucno_Update_Vezni reads them, boxing the
            ' two Integers; the method returns at once and the request proceeds inside ClientBase.
            MyBase.InvokeAsync(Me.onBeginGK_Rucno_Update_VezniDelegate, New Object() {FirmaID, GKMID, VezniID}, Me.onEndGK_Rucno_Update_VezniDelegate, Me.onGK_Rucno_Update_VezniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; the String it returns is whatever the service sends back for the split,
        ''' passed through unchanged.
        ''' </summary>
        Public Function GK_Rucno_Split(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal Iznos As Decimal, ByVal Vrsta As Short) As String Implements LineWin.CloudGK.ICloudGK.GK_Rucno_Split
            Return MyBase.Channel.GK_Rucno_Split(FirmaID, GKMID, VezniID, Iznos, Vrsta)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GK_Rucno_Split; the String reply is only available from
        ''' EndGK_Rucno_Split on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_Rucno_Split(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal Iznos As Decimal, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_Rucno_Split
            Return MyBase.Channel.BeginGK_Rucno_Split(FirmaID, GKMID, VezniID, Iznos, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's String, or rethrows the error the call ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_Rucno_Split(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGK_Rucno_Split
            Return MyBase.Channel.EndGK_Rucno_Split(result)
        End Function
        
        ''' <summary>
        ''' Unpacks five slots in the order GK_Rucno_SplitAsync packed them. For example
        ''' GK_Rucno_SplitAsync("A", 5, 7, 12.50D, 2S) builds {"A", 5, 7, 12.50D, 2S}, so
        ''' inValues(3) yields Iznos 12.50 and inValues(4) yields Vrsta 2.
        ''' </summary>
        Private Function OnBeginGK_Rucno_Split(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GKMID As Integer = CType(inValues(1),Integer)
            Dim VezniID As Integer = CType(inValues(2),Integer)
            Dim Iznos As Decimal = CType(inValues(3),Decimal)
            Dim Vrsta As Short = CType(inValues(4),Short)
            Return Me.BeginGK_Rucno_Split(FirmaID, GKMID, VezniID, Iznos, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the single String at index 0 of a new Object array; InvokeAsync hands that array
        ''' to OnGK_Rucno_SplitCompleted as e.Results.
        ''' </summary>
        Private Function OnEndGK_Rucno_Split(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGK_Rucno_Split(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the caller's captured synchronization context once the split call has finished
        ''' or failed.
        ''' </summary>
        Private Sub OnGK_Rucno_SplitCompleted(ByVal state As Object)
            If (Not (Me.GK_Rucno_SplitCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Unlike the void operations, the typed event args receive e.Results, so a handler
                ' can read the string returned by the split; when the call failed, e.Error holds
                ' the exception.
                RaiseEvent GK_Rucno_SplitCompleted(Me, New GK_Rucno_SplitCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers of GK_Rucno_SplitCompleted see UserState as
        ''' Nothing for calls made this way.
        ''' </summary>
        Public Overloads Sub GK_Rucno_SplitAsync(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal Iznos As Decimal, ByVal Vrsta As Short)
            Me.GK_Rucno_SplitAsync(FirmaID, GKMID, VezniID, Iznos, Vrsta, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy, per-instance delegate caching as the other Async methods.
        ''' </summary>
        Public Overloads Sub GK_Rucno_SplitAsync(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal Iznos As Decimal, ByVal Vrsta As Short, ByVal userState As Object)
            If (Me.onBeginGK_Rucno_SplitDelegate Is Nothing) Then
                Me.onBeginGK_Rucno_SplitDelegate = AddressOf Me.OnBeginGK_Rucno_Split
            End If
            If (Me.onEndGK_Rucno_SplitDelegate Is Nothing) Then
                Me.onEndGK_Rucno_SplitDelegate = AddressOf Me.OnEndGK_Rucno_Split
            End If
            If (Me.onGK_Rucno_SplitCompletedDelegate Is Nothing) Then
                Me.onGK_Rucno_SplitCompletedDelegate = AddressOf Me.OnGK_Rucno_SplitCompleted
            End If
            ' Iznos must stay at index 3 and Vrsta at index 4 of this array, matching the reads in
            ' OnBeginGK_Rucno_Split; the Decimal and Short are boxed here and unboxed there.
            MyBase.InvokeAsync(Me.onBeginGK_Rucno_SplitDelegate, New Object() {FirmaID, GKMID, VezniID, Iznos, Vrsta}, Me.onEndGK_Rucno_SplitDelegate, Me.onGK_Rucno_SplitCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning the DataSet the service builds from nine parameters;
        ''' xNizPartnera goes across as a single string, with no parsing on this side.
        ''' </summary>
        Public Function GK_AnalizaRizika(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal NaDan As Date, ByVal isKupci As Boolean, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_AnalizaRizika
            Return MyBase.Channel.GK_AnalizaRizika(FirmaID, xNizPartnera, NaDan, isKupci, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4)
        End Function
        
        ''' <summary>
        ''' Starts the risk analysis without blocking; obtain the DataSet by passing the returned
        ''' IAsyncResult to EndGK_AnalizaRizika.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_AnalizaRizika(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal NaDan As Date, ByVal isKupci As Boolean, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_AnalizaRizika
            Return MyBase.Channel.BeginGK_AnalizaRizika(FirmaID, xNizPartnera, NaDan, isKupci, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the DataSet from the finished call, or rethrows the error it ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_AnalizaRizika(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_AnalizaRizika
            Return MyBase.Channel.EndGK_AnalizaRizika(result)
        End Function
        
        ''' <summary>
        ''' Reads nine slots: 0 FirmaID, 1 xNizPartnera, 2 NaDan, 3 isKupci, 4 isPoDok, 5 to 8
        ''' GrupaDo1 to GrupaDo4. The four Short slots and the two Boolean slots each share a type,
        ''' so a reordering in GK_AnalizaRizikaAsync would convert without error and send the values
        ''' to the wrong parameters.
        ''' </summary>
        Private Function OnBeginGK_AnalizaRizika(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xNizPartnera As String = CType(inValues(1),String)
            Dim NaDan As Date = CType(inValues(2),Date)
            Dim isKupci As Boolean = CType(inValues(3),Boolean)
            Dim isPoDok As Boolean = CType(inValues(4),Boolean)
            Dim GrupaDo1 As Short = CType(inValues(5),Short)
            Dim GrupaDo2 As Short = CType(inValues(6),Short)
            Dim GrupaDo3 As Short = CType(inValues(7),Short)
            Dim GrupaDo4 As Short = CType(inValues(8),Short)
            Return Me.BeginGK_AnalizaRizika(FirmaID, xNizPartnera, NaDan, isKupci, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet as element 0 of the results array that
        ''' GK_AnalizaRizikaCompletedEventArgs receives.
        ''' </summary>
        Private Function OnEndGK_AnalizaRizika(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGK_AnalizaRizika(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised through the captured synchronization context; without a subscriber the returned
        ''' DataSet is discarded.
        ''' </summary>
        Private Sub OnGK_AnalizaRizikaCompleted(ByVal state As Object)
            If (Not (Me.GK_AnalizaRizikaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Passes the one-element results array on to the typed args, together with any
                ' error from the call.
                RaiseEvent GK_AnalizaRizikaCompleted(Me, New GK_AnalizaRizikaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-user-state form; forwards Nothing to the full overload.
        ''' </summary>
        Public Overloads Sub GK_AnalizaRizikaAsync(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal NaDan As Date, ByVal isKupci As Boolean, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short)
            Me.GK_AnalizaRizikaAsync(FirmaID, xNizPartnera, NaDan, isKupci, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the delegates on first use and then queues the call; the method returns before
        ''' the service has done any work.
        ''' </summary>
        Public Overloads Sub GK_AnalizaRizikaAsync(ByVal FirmaID As String, ByVal xNizPartnera As String, ByVal NaDan As Date, ByVal isKupci As Boolean, ByVal isPoDok As Boolean, ByVal GrupaDo1 As Short, ByVal GrupaDo2 As Short, ByVal GrupaDo3 As Short, ByVal GrupaDo4 As Short, ByVal userState As Object)
            If (Me.onBeginGK_AnalizaRizikaDelegate Is Nothing) Then
                Me.onBeginGK_AnalizaRizikaDelegate = AddressOf Me.OnBeginGK_AnalizaRizika
            End If
            If (Me.onEndGK_AnalizaRizikaDelegate Is Nothing) Then
                Me.onEndGK_AnalizaRizikaDelegate = AddressOf Me.OnEndGK_AnalizaRizika
            End If
            If (Me.onGK_AnalizaRizikaCompletedDelegate Is Nothing) Then
                Me.onGK_AnalizaRizikaCompletedDelegate = AddressOf Me.OnGK_AnalizaRizikaCompleted
            End If
            ' The array order here is the contract with OnBeginGK_AnalizaRizika; a parameter added
            ' to the operation must go into both places at the same index.
            MyBase.InvokeAsync(Me.onBeginGK_AnalizaRizikaDelegate, New Object() {FirmaID, xNizPartnera, NaDan, isKupci, isPoDok, GrupaDo1, GrupaDo2, GrupaDo3, GrupaDo4}, Me.onEndGK_AnalizaRizikaDelegate, Me.onGK_AnalizaRizikaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no return value; failure shows only as an exception.
        ''' </summary>
        Public Sub GK_RazduziVezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer) Implements LineWin.CloudGK.ICloudGK.GK_RazduziVezni
            MyBase.Channel.GK_RazduziVezni(FirmaID, GKMID, VezniID)
        End Sub
        
        ''' <summary>
        ''' Non-blocking start; pair it with EndGK_RazduziVezni on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_RazduziVezni(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_RazduziVezni
            Return MyBase.Channel.BeginGK_RazduziVezni(FirmaID, GKMID, VezniID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must still be called for this void operation, because any error from the call is
        ''' rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndGK_RazduziVezni(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndGK_RazduziVezni
            MyBase.Channel.EndGK_RazduziVezni(result)
        End Sub
        
        ''' <summary>
        ''' Slots 0 to 2 hold FirmaID, GKMID and VezniID, in the order GK_RazduziVezniAsync packs
        ''' them.
        ''' </summary>
        Private Function OnBeginGK_RazduziVezni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GKMID As Integer = CType(inValues(1),Integer)
            Dim VezniID As Integer = CType(inValues(2),Integer)
            Return Me.BeginGK_RazduziVezni(FirmaID, GKMID, VezniID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing because there is no result; the completed event therefore uses plain
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Private Function OnEndGK_RazduziVezni(ByVal result As System.IAsyncResult) As Object()
            Me.EndGK_RazduziVezni(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Delivered on the synchronization context captured by GK_RazduziVezniAsync.
        ''' </summary>
        Private Sub OnGK_RazduziVezniCompleted(ByVal state As Object)
            If (Not (Me.GK_RazduziVezniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are all a handler gets; check e.Error to know
                ' whether the service call succeeded.
                RaiseEvent GK_RazduziVezniCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GK_RazduziVezniAsync(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer)
            Me.GK_RazduziVezniAsync(FirmaID, GKMID, VezniID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same caching pattern: each delegate field is filled once per client instance.
        ''' </summary>
        Public Overloads Sub GK_RazduziVezniAsync(ByVal FirmaID As String, ByVal GKMID As Integer, ByVal VezniID As Integer, ByVal userState As Object)
            If (Me.onBeginGK_RazduziVezniDelegate Is Nothing) Then
                Me.onBeginGK_RazduziVezniDelegate = AddressOf Me.OnBeginGK_RazduziVezni
            End If
            If (Me.onEndGK_RazduziVezniDelegate Is Nothing) Then
                Me.onEndGK_RazduziVezniDelegate = AddressOf Me.OnEndGK_RazduziVezni
            End If
            If (Me.onGK_RazduziVezniCompletedDelegate Is Nothing) Then
                Me.onGK_RazduziVezniCompletedDelegate = AddressOf Me.OnGK_RazduziVezniCompleted
            End If
            ' The two Integer IDs are boxed into slots 1 and 2; swapping them would go undetected
            ' by OnBeginGK_RazduziVezni.
            MyBase.InvokeAsync(Me.onBeginGK_RazduziVezniDelegate, New Object() {FirmaID, GKMID, VezniID}, Me.onEndGK_RazduziVezniDelegate, Me.onGK_RazduziVezniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' OdDatum and DoDatum are passed through as given; this client does not check that OdDatum
        ''' is not later than DoDatum.
        ''' </summary>
        Public Function GK_BilansUspjeha(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_BilansUspjeha
            Return MyBase.Channel.GK_BilansUspjeha(FirmaID, OdDatum, DoDatum)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the income statement request; the DataSet comes from
        ''' EndGK_BilansUspjeha.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_BilansUspjeha(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_BilansUspjeha
            Return MyBase.Channel.BeginGK_BilansUspjeha(FirmaID, OdDatum, DoDatum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the finished call, or rethrows the error it ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_BilansUspjeha(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_BilansUspjeha
            Return MyBase.Channel.EndGK_BilansUspjeha(result)
        End Function
        
        ''' <summary>
        ''' Both dates share a type, so slot 1 must stay OdDatum and slot 2 DoDatum; reversing them
        ''' in GK_BilansUspjehaAsync would send an inverted range without any conversion error.
        ''' </summary>
        Private Function OnBeginGK_BilansUspjeha(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDatum As Date = CType(inValues(1),Date)
            Dim DoDatum As Date = CType(inValues(2),Date)
            Return Me.BeginGK_BilansUspjeha(FirmaID, OdDatum, DoDatum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the DataSet into the one-element array that becomes e.Results.
        ''' </summary>
        Private Function OnEndGK_BilansUspjeha(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGK_BilansUspjeha(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised on the captured context; the typed args let a handler read the DataSet.
        ''' </summary>
        Private Sub OnGK_BilansUspjehaCompleted(ByVal state As Object)
            If (Not (Me.GK_BilansUspjehaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' The event args take e.Results together with e.Error, e.Cancelled and e.UserState
                ' from the InvokeAsync result.
                RaiseEvent GK_BilansUspjehaCompleted(Me, New GK_BilansUspjehaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub GK_BilansUspjehaAsync(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date)
            Me.GK_BilansUspjehaAsync(FirmaID, OdDatum, DoDatum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the three delegate fields on first use, then queues the call.
        ''' </summary>
        Public Overloads Sub GK_BilansUspjehaAsync(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal userState As Object)
            If (Me.onBeginGK_BilansUspjehaDelegate Is Nothing) Then
                Me.onBeginGK_BilansUspjehaDelegate = AddressOf Me.OnBeginGK_BilansUspjeha
            End If
            If (Me.onEndGK_BilansUspjehaDelegate Is Nothing) Then
                Me.onEndGK_BilansUspjehaDelegate = AddressOf Me.OnEndGK_BilansUspjeha
            End If
            If (Me.onGK_BilansUspjehaCompletedDelegate Is Nothing) Then
                Me.onGK_BilansUspjehaCompletedDelegate = AddressOf Me.OnGK_BilansUspjehaCompleted
            End If
            ' Packs FirmaID, OdDatum, DoDatum in the order OnBeginGK_BilansUspjeha expects.
            MyBase.InvokeAsync(Me.onBeginGK_BilansUspjehaDelegate, New Object() {FirmaID, OdDatum, DoDatum}, Me.onEndGK_BilansUspjehaDelegate, Me.onGK_BilansUspjehaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call for a single cut-off date; returns the service's DataSet.
        ''' </summary>
        Public Function GK_BilansStanja(ByVal FirmaID As String, ByVal Datum As Date) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_BilansStanja
            Return MyBase.Channel.GK_BilansStanja(FirmaID, Datum)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the balance sheet request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_BilansStanja(ByVal FirmaID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_BilansStanja
            Return MyBase.Channel.BeginGK_BilansStanja(FirmaID, Datum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request and returns its DataSet or rethrows its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_BilansStanja(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_BilansStanja
            Return MyBase.Channel.EndGK_BilansStanja(result)
        End Function
        
        ''' <summary>
        ''' Two slots: 0 FirmaID and 1 Datum, matching the array built in GK_BilansStanjaAsync.
        ''' </summary>
        Private Function OnBeginGK_BilansStanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Return Me.BeginGK_BilansStanja(FirmaID, Datum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet wrapped in a one-element array for the completion handler.
        ''' </summary>
        Private Function OnEndGK_BilansStanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGK_BilansStanja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the synchronization context captured at the time of the Async call.
        ''' </summary>
        Private Sub OnGK_BilansStanjaCompleted(ByVal state As Object)
            If (Not (Me.GK_BilansStanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_BilansStanjaCompleted(Me, New GK_BilansStanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GK_BilansStanjaAsync(ByVal FirmaID As String, ByVal Datum As Date)
            Me.GK_BilansStanjaAsync(FirmaID, Datum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Per-instance lazy creation of the three delegates, as in the other Async methods.
        ''' </summary>
        Public Overloads Sub GK_BilansStanjaAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal userState As Object)
            If (Me.onBeginGK_BilansStanjaDelegate Is Nothing) Then
                Me.onBeginGK_BilansStanjaDelegate = AddressOf Me.OnBeginGK_BilansStanja
            End If
            If (Me.onEndGK_BilansStanjaDelegate Is Nothing) Then
                Me.onEndGK_BilansStanjaDelegate = AddressOf Me.OnEndGK_BilansStanja
            End If
            If (Me.onGK_BilansStanjaCompletedDelegate Is Nothing) Then
                Me.onGK_BilansStanjaCompletedDelegate = AddressOf Me.OnGK_BilansStanjaCompleted
            End If
            ' The two-element array must keep FirmaID before Datum to match
            ' OnBeginGK_BilansStanja.
            MyBase.InvokeAsync(Me.onBeginGK_BilansStanjaDelegate, New Object() {FirmaID, Datum}, Me.onEndGK_BilansStanjaDelegate, Me.onGK_BilansStanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only the firm ID and returns the service's DataSet of annual
        ''' forms.
        ''' </summary>
        Public Function GK_GodisnjiObrasci_Load(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_GodisnjiObrasci_Load
            Return MyBase.Channel.GK_GodisnjiObrasci_Load(FirmaID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start; retrieve the DataSet with EndGK_GodisnjiObrasci_Load.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_GodisnjiObrasci_Load(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_GodisnjiObrasci_Load
            Return MyBase.Channel.BeginGK_GodisnjiObrasci_Load(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_GodisnjiObrasci_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_GodisnjiObrasci_Load
            Return MyBase.Channel.EndGK_GodisnjiObrasci_Load(result)
        End Function
        
        ''' <summary>
        ''' The packed array has a single slot, FirmaID.
        ''' </summary>
        Private Function OnBeginGK_GodisnjiObrasci_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginGK_GodisnjiObrasci_Load(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the loaded DataSet at index 0 of the results array passed on to the typed event
        ''' args.
        ''' </summary>
        Private Function OnEndGK_GodisnjiObrasci_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndGK_GodisnjiObrasci_Load(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised on the captured synchronization context; without a subscriber the loaded DataSet
        ''' is discarded.
        ''' </summary>
        Private Sub OnGK_GodisnjiObrasci_LoadCompleted(ByVal state As Object)
            If (Not (Me.GK_GodisnjiObrasci_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_GodisnjiObrasci_LoadCompleted(Me, New GK_GodisnjiObrasci_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub GK_GodisnjiObrasci_LoadAsync(ByVal FirmaID As String)
            Me.GK_GodisnjiObrasci_LoadAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the delegates, then starts the load through InvokeAsync.
        ''' </summary>
        Public Overloads Sub GK_GodisnjiObrasci_LoadAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginGK_GodisnjiObrasci_LoadDelegate Is Nothing) Then
                Me.onBeginGK_GodisnjiObrasci_LoadDelegate = AddressOf Me.OnBeginGK_GodisnjiObrasci_Load
            End If
            If (Me.onEndGK_GodisnjiObrasci_LoadDelegate Is Nothing) Then
                Me.onEndGK_GodisnjiObrasci_LoadDelegate = AddressOf Me.OnEndGK_GodisnjiObrasci_Load
            End If
            If (Me.onGK_GodisnjiObrasci_LoadCompletedDelegate Is Nothing) Then
                Me.onGK_GodisnjiObrasci_LoadCompletedDelegate = AddressOf Me.OnGK_GodisnjiObrasci_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGK_GodisnjiObrasci_LoadDelegate, New Object() {FirmaID}, Me.onEndGK_GodisnjiObrasci_LoadDelegate, Me.onGK_GodisnjiObrasci_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the whole DataSet to the service and returns its Boolean reply; the meaning of
        ''' True or False is decided by the service.
        ''' </summary>
        Public Function GK_GodisnjiObrasci_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet) As Boolean Implements LineWin.CloudGK.ICloudGK.GK_GodisnjiObrasci_Snimi
            Return MyBase.Channel.GK_GodisnjiObrasci_Snimi(FirmaID, xDS)
        End Function
        
        ''' <summary>
        ''' Non-blocking save; the Boolean reply comes from EndGK_GodisnjiObrasci_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_GodisnjiObrasci_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_GodisnjiObrasci_Snimi
            Return MyBase.Channel.BeginGK_GodisnjiObrasci_Snimi(FirmaID, xDS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean reply of the finished save, or rethrows the error it ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_GodisnjiObrasci_Snimi(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndGK_GodisnjiObrasci_Snimi
            Return MyBase.Channel.EndGK_GodisnjiObrasci_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Slot 1 holds the DataSet reference packed by the Async overload and is passed on to the
        ''' channel as is.
        ''' </summary>
        Private Function OnBeginGK_GodisnjiObrasci_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginGK_GodisnjiObrasci_Snimi(FirmaID, xDS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Boolean into element 0 of the results array for
        ''' GK_GodisnjiObrasci_SnimiCompletedEventArgs.
        ''' </summary>
        Private Function OnEndGK_GodisnjiObrasci_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndGK_GodisnjiObrasci_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' A handler reads the save outcome from the typed args; e.Error is set instead when the
        ''' call failed.
        ''' </summary>
        Private Sub OnGK_GodisnjiObrasci_SnimiCompleted(ByVal state As Object)
            If (Not (Me.GK_GodisnjiObrasci_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_GodisnjiObrasci_SnimiCompleted(Me, New GK_GodisnjiObrasci_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload that takes a user state, passing Nothing, so handlers see
        ''' UserState as Nothing for saves started this way.
        ''' </summary>
        Public Overloads Sub GK_GodisnjiObrasci_SnimiAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet)
            Me.GK_GodisnjiObrasci_SnimiAsync(FirmaID, xDS, Nothing)
        End Sub
        
    End Class
    
End Namespace
