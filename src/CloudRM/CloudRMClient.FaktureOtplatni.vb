' Exposes a set of remote service operations through a WCF client. Most operations appear in three
' forms: a blocking call that forwards straight to the channel, a Begin/End pair for the
' IAsyncResult pattern, and an event-based Async method. The Async overloads hand
' ClientBase.InvokeAsync a boxed argument array and three lazily cached delegates. InvokeAsync
' first calls a private OnBegin helper, which unboxes the array by position into the typed Begin
' call. It then calls an OnEnd helper, which packs the End result into an object array, and
' finally a completed handler, which wraps that array in typed event args and raises the matching
' Completed event. The positions used when building each argument array and when unboxing it must
' stay in step.
Imports System.ComponentModel
Imports System.ServiceModel

Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Starts the save call in the IAsyncResult pattern. The caller must pass the returned
        ''' IAsyncResult to EndPOS_Fakture_Otplatni_Snimi to get the string reply. The
        ''' EditorBrowsable attribute hides this method from IntelliSense, steering callers to the
        ''' event-based Async method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_Fakture_Otplatni_Snimi(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ZagID As Integer, ByVal VN As String, ByVal Iznos As Decimal, ByVal Opis As String, ByVal KontoPar As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPOS_Fakture_Otplatni_Snimi
            Return MyBase.Channel.BeginPOS_Fakture_Otplatni_Snimi(FirmaID, SkladID, ZagID, VN, Iznos, Opis, KontoPar, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginPOS_Fakture_Otplatni_Snimi and returns the service's
        ''' string reply. Errors that occur while the call is in flight surface here, not at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_Fakture_Otplatni_Snimi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndPOS_Fakture_Otplatni_Snimi
            Return MyBase.Channel.EndPOS_Fakture_Otplatni_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the shape InvokeAsync expects for its begin delegate. It unpacks the boxed
        ''' array built in POS_Fakture_Otplatni_SnimiAsync by fixed position, from FirmaID at 0 to
        ''' KontoPar at 6, then starts the typed Begin call.
        ''' </summary>
        Private Function OnBeginPOS_Fakture_Otplatni_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SkladID As Integer = CType(inValues(1),Integer)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim VN As String = CType(inValues(3),String)
            ' Iznos sits boxed as Decimal at index 4, and CType unboxes it back to the same
            ' Decimal value.
            Dim Iznos As Decimal = CType(inValues(4),Decimal)
            Dim Opis As String = CType(inValues(5),String)
            Dim KontoPar As String = CType(inValues(6),String)
            ' The callback and asyncState passed here come from InvokeAsync, not from the caller.
            ' The caller's userState is carried by InvokeAsync itself and returns as UserState in
            ' the completed args.
            Return Me.BeginPOS_Fakture_Otplatni_Snimi(FirmaID, SkladID, ZagID, VN, Iznos, Opis, KontoPar, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for InvokeAsync. It finishes the call and wraps the single string reply in a
        ''' one-element array, which becomes Results of the InvokeAsyncCompletedEventArgs. If End
        ''' throws, InvokeAsync records the exception as Error instead of a result.
        ''' </summary>
        Private Function OnEndPOS_Fakture_Otplatni_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPOS_Fakture_Otplatni_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this through the synchronization context captured when the Async
        ''' method was called, so a call started on a UI thread raises its event on that thread.
        ''' </summary>
        Private Sub OnPOS_Fakture_Otplatni_SnimiCompleted(ByVal state As Object)
            ' POS_Fakture_Otplatni_SnimiCompletedEvent is the backing delegate VB generates for
            ' the event. Nothing means no handler is subscribed, so no args object is built.
            If (Not (Me.POS_Fakture_Otplatni_SnimiCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs posted by InvokeAsync. Its Results
                ' holds the array from OnEndPOS_Fakture_Otplatni_Snimi and stays Nothing when End
                ' threw.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Copies the results, error, cancellation flag and the caller's userState into
                ' operation-specific args, so handlers receive a typed result.
                RaiseEvent POS_Fakture_Otplatni_SnimiCompleted(Me, New POS_Fakture_Otplatni_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as userState, so handlers cannot tell concurrent
        ''' completions of this operation apart by UserState.
        ''' </summary>
        Public Overloads Sub POS_Fakture_Otplatni_SnimiAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ZagID As Integer, ByVal VN As String, ByVal Iznos As Decimal, ByVal Opis As String, ByVal KontoPar As String)
            Me.POS_Fakture_Otplatni_SnimiAsync(FirmaID, SkladID, ZagID, VN, Iznos, Opis, KontoPar, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once, with the outcome arriving later through
        ''' POS_Fakture_Otplatni_SnimiCompleted. userState is echoed back in the event args so a
        ''' handler can match each completion to its call.
        ''' </summary>
        Public Overloads Sub POS_Fakture_Otplatni_SnimiAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ZagID As Integer, ByVal VN As String, ByVal Iznos As Decimal, ByVal Opis As String, ByVal KontoPar As String, ByVal userState As Object)
            ' Each delegate is bound once per client instance on first use and then reused by
            ' later calls.
            If (Me.onBeginPOS_Fakture_Otplatni_SnimiDelegate Is Nothing) Then
                Me.onBeginPOS_Fakture_Otplatni_SnimiDelegate = AddressOf Me.OnBeginPOS_Fakture_Otplatni_Snimi
            End If
            If (Me.onEndPOS_Fakture_Otplatni_SnimiDelegate Is Nothing) Then
                Me.onEndPOS_Fakture_Otplatni_SnimiDelegate = AddressOf Me.OnEndPOS_Fakture_Otplatni_Snimi
            End If
            If (Me.onPOS_Fakture_Otplatni_SnimiCompletedDelegate Is Nothing) Then
                Me.onPOS_Fakture_Otplatni_SnimiCompletedDelegate = AddressOf Me.OnPOS_Fakture_Otplatni_SnimiCompleted
            End If
            ' The order of this array is the contract with OnBeginPOS_Fakture_Otplatni_Snimi,
            ' which reads it by index; value types such as SkladID and Iznos are boxed here.
            ' Adding or reordering a parameter means changing both methods together.
            MyBase.InvokeAsync(Me.onBeginPOS_Fakture_Otplatni_SnimiDelegate, New Object() {FirmaID, SkladID, ZagID, VN, Iznos, Opis, KontoPar}, Me.onEndPOS_Fakture_Otplatni_SnimiDelegate, Me.onPOS_Fakture_Otplatni_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking report call that returns a DataSet. Because sMessage is ByRef, the value the
        ''' service sends back for it overwrites the caller's variable.
        ''' </summary>
        Public Function POS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByVal FirmaID As String, ByVal VezniID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.POS_Fakture_Otplatni_Uplata_Kredita_Print_GK
            Return MyBase.Channel.POS_Fakture_Otplatni_Uplata_Kredita_Print_GK(FirmaID, VezniID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the report call. The value the service returns for sMessage reaches the caller
        ''' through the sMessage parameter of the End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByVal FirmaID As String, ByVal VezniID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK
            Return MyBase.Channel.BeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(FirmaID, VezniID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage precedes result here, matching the contract's declaration order. After the call
        ''' it holds the service's message alongside the returned DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK
            Return MyBase.Channel.EndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(sMessage, result)
        End Function
        
        Private Function OnBeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VezniID As Integer = CType(inValues(1),Integer)
            ' sMessage travels as an input at index 2 even though it is ByRef. The local copy
            ' passed to Begin is not seen by the Async caller.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(FirmaID, VezniID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The returned value of sMessage is collected here, at End, and packed into the result
        ''' array with the DataSet.
        ''' </summary>
        Private Function OnEndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the type's default, which is Nothing for
            ' String, so End has a variable to fill in.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK(sMessage, result)
            ' Order matters here: Results(0) is the message and Results(1) the DataSet in the
            ' completed args. A reply with message m and DataSet ds yields {m, ds}.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises POS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompleted, building the typed args
        ''' only when a handler is subscribed. The args carry both returned values.
        ''' </summary>
        Private Sub OnPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompleted(ByVal state As Object)
            If (Not (Me.POS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompleted(Me, New POS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Async form cannot hand back a value through a ByRef parameter, so sMessage is taken
        ''' ByVal. The value the service returns is delivered only through the completed event args.
        ''' </summary>
        Public Overloads Sub POS_Fakture_Otplatni_Uplata_Kredita_Print_GKAsync(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal sMessage As String)
            Me.POS_Fakture_Otplatni_Uplata_Kredita_Print_GKAsync(FirmaID, VezniID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds the three delegates on first use, then queues the call with FirmaID, VezniID and
        ''' sMessage.
        ''' </summary>
        Public Overloads Sub POS_Fakture_Otplatni_Uplata_Kredita_Print_GKAsync(ByVal FirmaID As String, ByVal VezniID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKDelegate Is Nothing) Then
                Me.onBeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKDelegate = AddressOf Me.OnBeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK
            End If
            If (Me.onEndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKDelegate Is Nothing) Then
                Me.onEndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKDelegate = AddressOf Me.OnEndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK
            End If
            If (Me.onPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompletedDelegate Is Nothing) Then
                Me.onPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompletedDelegate = AddressOf Me.OnPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompleted
            End If
            ' This three-element array must match the indices read in
            ' OnBeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GK.
            MyBase.InvokeAsync(Me.onBeginPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKDelegate, New Object() {FirmaID, VezniID, sMessage}, Me.onEndPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKDelegate, Me.onPOS_Fakture_Otplatni_Uplata_Kredita_Print_GKCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's string reply for FirmaID and ZagID. The calling
        ''' thread waits until the reply or a fault arrives.
        ''' </summary>
        Public Function AzurirajDodatniTekst(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudRM.ICloudRM.AzurirajDodatniTekst
            Return MyBase.Channel.AzurirajDodatniTekst(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Begin half of AzurirajDodatniTekst; the returned IAsyncResult must be passed to
        ''' EndAzurirajDodatniTekst.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAzurirajDodatniTekst(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginAzurirajDodatniTekst
            Return MyBase.Channel.BeginAzurirajDodatniTekst(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAzurirajDodatniTekst(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndAzurirajDodatniTekst
            Return MyBase.Channel.EndAzurirajDodatniTekst(result)
        End Function
        
        ''' <summary>
        ''' Two-element unpack, FirmaID at 0 and ZagID at 1, matching the array built in
        ''' AzurirajDodatniTekstAsync.
        ''' </summary>
        Private Function OnBeginAzurirajDodatniTekst(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginAzurirajDodatniTekst(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces a one-element Results holding the string reply.
        ''' </summary>
        Private Function OnEndAzurirajDodatniTekst(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndAzurirajDodatniTekst(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AzurirajDodatniTekstCompleted only when a handler is subscribed, with state cast
        ''' to InvokeAsyncCompletedEventArgs as above.
        ''' </summary>
        Private Sub OnAzurirajDodatniTekstCompleted(ByVal state As Object)
            If (Not (Me.AzurirajDodatniTekstCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent AzurirajDodatniTekstCompleted(Me, New AzurirajDodatniTekstCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub AzurirajDodatniTekstAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.AzurirajDodatniTekstAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        Public Overloads Sub AzurirajDodatniTekstAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginAzurirajDodatniTekstDelegate Is Nothing) Then
                Me.onBeginAzurirajDodatniTekstDelegate = AddressOf Me.OnBeginAzurirajDodatniTekst
            End If
            If (Me.onEndAzurirajDodatniTekstDelegate Is Nothing) Then
                Me.onEndAzurirajDodatniTekstDelegate = AddressOf Me.OnEndAzurirajDodatniTekst
            End If
            If (Me.onAzurirajDodatniTekstCompletedDelegate Is Nothing) Then
                Me.onAzurirajDodatniTekstCompletedDelegate = AddressOf Me.OnAzurirajDodatniTekstCompleted
            End If
            ' Array order FirmaID, ZagID is the one OnBeginAzurirajDodatniTekst reads back.
            MyBase.InvokeAsync(Me.onBeginAzurirajDodatniTekstDelegate, New Object() {FirmaID, ZagID}, Me.onEndAzurirajDodatniTekstDelegate, Me.onAzurirajDodatniTekstCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet built by the service from FirmaID, Fazovi,
        ''' xSortirano, Title and Vrsta. A caller's numeric value for Vrsta must fit the Short
        ''' range, -32768 to 32767.
        ''' </summary>
        Public Function PrintIzdatnica_NC(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintIzdatnica_NC
            Return MyBase.Channel.PrintIzdatnica_NC(FirmaID, Fazovi, xSortirano, Title, Vrsta)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintIzdatnica_NC(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintIzdatnica_NC
            Return MyBase.Channel.BeginPrintIzdatnica_NC(FirmaID, Fazovi, xSortirano, Title, Vrsta, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintIzdatnica_NC(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintIzdatnica_NC
            Return MyBase.Channel.EndPrintIzdatnica_NC(result)
        End Function
        
        ''' <summary>
        ''' Unpacks five positions; indices 1 to 3 are all String, so a reordering mistake would not
        ''' fail at runtime but would send the wrong values.
        ''' </summary>
        Private Function OnBeginPrintIzdatnica_NC(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Fazovi As String = CType(inValues(1),String)
            Dim xSortirano As String = CType(inValues(2),String)
            Dim Title As String = CType(inValues(3),String)
            ' Vrsta comes boxed as Short at index 4 and is converted back to Short.
            Dim Vrsta As Short = CType(inValues(4),Short)
            Return Me.BeginPrintIzdatnica_NC(FirmaID, Fazovi, xSortirano, Title, Vrsta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces a one-element Results holding the DataSet.
        ''' </summary>
        Private Function OnEndPrintIzdatnica_NC(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintIzdatnica_NC(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintIzdatnica_NCCompleted with typed args when a handler is subscribed.
        ''' </summary>
        Private Sub OnPrintIzdatnica_NCCompleted(ByVal state As Object)
            If (Not (Me.PrintIzdatnica_NCCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintIzdatnica_NCCompleted(Me, New PrintIzdatnica_NCCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintIzdatnica_NCAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short)
            Me.PrintIzdatnica_NCAsync(FirmaID, Fazovi, xSortirano, Title, Vrsta, Nothing)
        End Sub
        
        Public Overloads Sub PrintIzdatnica_NCAsync(ByVal FirmaID As String, ByVal Fazovi As String, ByVal xSortirano As String, ByVal Title As String, ByVal Vrsta As Short, ByVal userState As Object)
            If (Me.onBeginPrintIzdatnica_NCDelegate Is Nothing) Then
                Me.onBeginPrintIzdatnica_NCDelegate = AddressOf Me.OnBeginPrintIzdatnica_NC
            End If
            If (Me.onEndPrintIzdatnica_NCDelegate Is Nothing) Then
                Me.onEndPrintIzdatnica_NCDelegate = AddressOf Me.OnEndPrintIzdatnica_NC
            End If
            If (Me.onPrintIzdatnica_NCCompletedDelegate Is Nothing) Then
                Me.onPrintIzdatnica_NCCompletedDelegate = AddressOf Me.OnPrintIzdatnica_NCCompleted
            End If
            ' The five-element array order must match the indices in OnBeginPrintIzdatnica_NC.
            MyBase.InvokeAsync(Me.onBeginPrintIzdatnica_NCDelegate, New Object() {FirmaID, Fazovi, xSortirano, Title, Vrsta}, Me.onEndPrintIzdatnica_NCDelegate, Me.onPrintIzdatnica_NCCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet with ZagID, Skladiste and Datum in one request and returns the
        ''' service's string reply.
        ''' </summary>
        Public Function Nivelacije_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum As Date) As String Implements LineWin.CloudRM.ICloudRM.Nivelacije_ImportExcel
            Return MyBase.Channel.Nivelacije_ImportExcel(FirmaID, DS, ZagID, Skladiste, Datum)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNivelacije_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNivelacije_ImportExcel
            Return MyBase.Channel.BeginNivelacije_ImportExcel(FirmaID, DS, ZagID, Skladiste, Datum, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNivelacije_ImportExcel(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNivelacije_ImportExcel
            Return MyBase.Channel.EndNivelacije_ImportExcel(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, DS, ZagID, Skladiste and Datum from positions 0 to 4.
        ''' </summary>
        Private Function OnBeginNivelacije_ImportExcel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' DS is cast back from Object, and a Nothing DataSet stays Nothing.
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim Skladiste As Integer = CType(inValues(3),Integer)
            ' Datum is unboxed from index 4 as Date.
            Dim Datum As Date = CType(inValues(4),Date)
            Return Me.BeginNivelacije_ImportExcel(FirmaID, DS, ZagID, Skladiste, Datum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces a one-element Results holding the string reply.
        ''' </summary>
        Private Function OnEndNivelacije_ImportExcel(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNivelacije_ImportExcel(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Nivelacije_ImportExcelCompleted with typed args when a handler is subscribed.
        ''' </summary>
        Private Sub OnNivelacije_ImportExcelCompleted(ByVal state As Object)
            If (Not (Me.Nivelacije_ImportExcelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Nivelacije_ImportExcelCompleted(Me, New Nivelacije_ImportExcelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Nivelacije_ImportExcelAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum As Date)
            Me.Nivelacije_ImportExcelAsync(FirmaID, DS, ZagID, Skladiste, Datum, Nothing)
        End Sub
        
        Public Overloads Sub Nivelacije_ImportExcelAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum As Date, ByVal userState As Object)
            If (Me.onBeginNivelacije_ImportExcelDelegate Is Nothing) Then
                Me.onBeginNivelacije_ImportExcelDelegate = AddressOf Me.OnBeginNivelacije_ImportExcel
            End If
            If (Me.onEndNivelacije_ImportExcelDelegate Is Nothing) Then
                Me.onEndNivelacije_ImportExcelDelegate = AddressOf Me.OnEndNivelacije_ImportExcel
            End If
            If (Me.onNivelacije_ImportExcelCompletedDelegate Is Nothing) Then
                Me.onNivelacije_ImportExcelCompletedDelegate = AddressOf Me.OnNivelacije_ImportExcelCompleted
            End If
            ' ZagID at 2 and Skladiste at 3 are both Integer, so swapping them here would go
            ' unnoticed by OnBeginNivelacije_ImportExcel.
            MyBase.InvokeAsync(Me.onBeginNivelacije_ImportExcelDelegate, New Object() {FirmaID, DS, ZagID, Skladiste, Datum}, Me.onEndNivelacije_ImportExcelDelegate, Me.onNivelacije_ImportExcelCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends dsNiz and OrderField together and returns the service's DataSet reply.
        ''' </summary>
        Public Function PrintFakturaZbirno_Avansne(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintFakturaZbirno_Avansne
            Return MyBase.Channel.PrintFakturaZbirno_Avansne(FirmaID, dsNiz, OrderField)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintFakturaZbirno_Avansne(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintFakturaZbirno_Avansne
            Return MyBase.Channel.BeginPrintFakturaZbirno_Avansne(FirmaID, dsNiz, OrderField, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintFakturaZbirno_Avansne(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintFakturaZbirno_Avansne
            Return MyBase.Channel.EndPrintFakturaZbirno_Avansne(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, dsNiz and OrderField from positions 0 to 2.
        ''' </summary>
        Private Function OnBeginPrintFakturaZbirno_Avansne(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' dsNiz is cast back from Object, and Nothing stays Nothing.
            Dim dsNiz As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim OrderField As String = CType(inValues(2),String)
            Return Me.BeginPrintFakturaZbirno_Avansne(FirmaID, dsNiz, OrderField, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces a one-element Results holding the DataSet.
        ''' </summary>
        Private Function OnEndPrintFakturaZbirno_Avansne(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintFakturaZbirno_Avansne(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintFakturaZbirno_AvansneCompleted with typed args when a handler is subscribed.
        ''' </summary>
        Private Sub OnPrintFakturaZbirno_AvansneCompleted(ByVal state As Object)
            If (Not (Me.PrintFakturaZbirno_AvansneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFakturaZbirno_AvansneCompleted(Me, New PrintFakturaZbirno_AvansneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintFakturaZbirno_AvansneAsync(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String)
            Me.PrintFakturaZbirno_AvansneAsync(FirmaID, dsNiz, OrderField, Nothing)
        End Sub
        
        Public Overloads Sub PrintFakturaZbirno_AvansneAsync(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal userState As Object)
            If (Me.onBeginPrintFakturaZbirno_AvansneDelegate Is Nothing) Then
                Me.onBeginPrintFakturaZbirno_AvansneDelegate = AddressOf Me.OnBeginPrintFakturaZbirno_Avansne
            End If
            If (Me.onEndPrintFakturaZbirno_AvansneDelegate Is Nothing) Then
                Me.onEndPrintFakturaZbirno_AvansneDelegate = AddressOf Me.OnEndPrintFakturaZbirno_Avansne
            End If
            If (Me.onPrintFakturaZbirno_AvansneCompletedDelegate Is Nothing) Then
                Me.onPrintFakturaZbirno_AvansneCompletedDelegate = AddressOf Me.OnPrintFakturaZbirno_AvansneCompleted
            End If
            ' The array order FirmaID, dsNiz, OrderField must match
            ' OnBeginPrintFakturaZbirno_Avansne.
            MyBase.InvokeAsync(Me.onBeginPrintFakturaZbirno_AvansneDelegate, New Object() {FirmaID, dsNiz, OrderField}, Me.onEndPrintFakturaZbirno_AvansneDelegate, Me.onPrintFakturaZbirno_AvansneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a Short from the service. Several parameters share a type:
        ''' Skladiste, godinaDokumenta and VD are Short, and brojFakture, PARTNER and brojKalk are
        ''' String. Swapped positional arguments therefore still compile.
        ''' </summary>
        Public Function DaLiUlaznaFakturaVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal PARTNER As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String) As Short Implements LineWin.CloudRM.ICloudRM.DaLiUlaznaFakturaVecPostoji
            Return MyBase.Channel.DaLiUlaznaFakturaVecPostoji(FirmaID, Skladiste, idZagZbogModify, brojFakture, PARTNER, godinaDokumenta, VD, brojKalk)
        End Function
        
        ''' <summary>
        ''' Begin half of the check; the Short reply comes from EndDaLiUlaznaFakturaVecPostoji.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDaLiUlaznaFakturaVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal PARTNER As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDaLiUlaznaFakturaVecPostoji
            Return MyBase.Channel.BeginDaLiUlaznaFakturaVecPostoji(FirmaID, Skladiste, idZagZbogModify, brojFakture, PARTNER, godinaDokumenta, VD, brojKalk, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDaLiUlaznaFakturaVecPostoji(ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudRM.ICloudRM.EndDaLiUlaznaFakturaVecPostoji
            Return MyBase.Channel.EndDaLiUlaznaFakturaVecPostoji(result)
        End Function
        
        ''' <summary>
        ''' Eight positional reads of the boxed array built for the Async call.
        ''' </summary>
        Private Function OnBeginDaLiUlaznaFakturaVecPostoji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim idZagZbogModify As Integer = CType(inValues(2),Integer)
            Dim brojFakture As String = CType(inValues(3),String)
            Dim PARTNER As String = CType(inValues(4),String)
            Dim godinaDokumenta As Short = CType(inValues(5),Short)
            Dim VD As Short = CType(inValues(6),Short)
            ' Indices 1, 5 and 6 are all Short and 3, 4 and 7 all String, so a position mismatch
            ' with the building array sends wrong values without a cast error.
            Dim brojKalk As String = CType(inValues(7),String)
            Return Me.BeginDaLiUlaznaFakturaVecPostoji(FirmaID, Skladiste, idZagZbogModify, brojFakture, PARTNER, godinaDokumenta, VD, brojKalk, callback, asyncState)
        End Function
        
        Private Function OnEndDaLiUlaznaFakturaVecPostoji(ByVal result As System.IAsyncResult) As Object()
            ' The Short reply is boxed into the one-element result array.
            Dim retVal As Short = Me.EndDaLiUlaznaFakturaVecPostoji(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises DaLiUlaznaFakturaVecPostojiCompleted with typed args when a handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnDaLiUlaznaFakturaVecPostojiCompleted(ByVal state As Object)
            If (Not (Me.DaLiUlaznaFakturaVecPostojiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DaLiUlaznaFakturaVecPostojiCompleted(Me, New DaLiUlaznaFakturaVecPostojiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the check with Nothing as userState, forwarding to the overload that takes a
        ''' userState.
        ''' </summary>
        Public Overloads Sub DaLiUlaznaFakturaVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal PARTNER As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String)
            Me.DaLiUlaznaFakturaVecPostojiAsync(FirmaID, Skladiste, idZagZbogModify, brojFakture, PARTNER, godinaDokumenta, VD, brojKalk, Nothing)
        End Sub
        
    End Class

End Namespace
