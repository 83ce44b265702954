' Forwards each operation of the CloudGK service contract to the WCF channel held by the
' ClientBase base class, in up to three forms: a blocking call, a Begin/End pair and an
' event-based ...Async call. In the event-based form, ...Async packs its arguments into an Object
' array and hands it to ClientBase.InvokeAsync together with three delegates that are cached in
' fields. InvokeAsync first calls the OnBegin helper, which unpacks the array by position and
' calls the Begin method. When the reply is ready it calls the OnEnd helper, which calls End and
' packs the out values followed by the return value. It then calls the OnCompleted helper, which
' raises the operation's Completed event. The packing order in ...Async must match the indexes in
' OnBegin, and the OnEnd array must match what the Completed event args receive as Results.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Starts Knjizi_Stalna on the channel without blocking. The channel invokes callback when
        ''' the reply is ready, and asyncState comes back on the returned IAsyncResult. The Advanced
        ''' editor-browsable state keeps this member out of IntelliSense when advanced members are
        ''' hidden, which steers callers toward Knjizi_StalnaAsync or the Completed event.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginKnjizi_Stalna(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal bSaGK As Boolean, ByVal DSPosto As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKnjizi_Stalna
            Return MyBase.Channel.BeginKnjizi_Stalna(FirmaID, xDS, bSaGK, DSPosto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginKnjizi_Stalna, waiting for the reply if it has not yet
        ''' arrived. It fills sMessage from the reply and returns the Boolean outcome. A fault
        ''' raised by the service surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndKnjizi_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndKnjizi_Stalna
            Return MyBase.Channel.EndKnjizi_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls with the array built in Knjizi_StalnaAsync, so index 0 is
        ''' FirmaID and index 4 is sMessage. Under Option Strict On each CType unboxes one element.
        ''' If the array order changed without these indexes, a call could throw
        ''' InvalidCastException; for example, a DataSet at index 2 cannot become Boolean.
        ''' </summary>
        Private Function OnBeginKnjizi_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim bSaGK As Boolean = CType(inValues(2),Boolean)
            Dim DSPosto As System.Data.DataSet = CType(inValues(3),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginKnjizi_Stalna(FirmaID, xDS, bSaGK, DSPosto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls once the begin operation has finished. sMessage starts as
        ''' the default String, Nothing, and the End call overwrites it by reference. The returned
        ''' array holds the out message first and the Boolean result second, and that order is the
        ''' Results the Completed event args receive.
        ''' </summary>
        Private Function OnEndKnjizi_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndKnjizi_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Called with state set to the InvokeAsyncCompletedEventArgs that InvokeAsync built for
        ''' this call. Knjizi_StalnaCompletedEvent is the hidden field Visual Basic creates behind
        ''' the Knjizi_StalnaCompleted event. When that field is Nothing no handler is attached, and
        ''' the result is dropped without raising anything.
        ''' </summary>
        Private Sub OnKnjizi_StalnaCompleted(ByVal state As Object)
            If (Not (Me.Knjizi_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged, so handlers see
                ' the same array OnEndKnjizi_Stalna built, or an Error if the End call threw.
                RaiseEvent Knjizi_StalnaCompleted(Me, New Knjizi_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; passing Nothing means handlers cannot tell overlapping
        ''' calls apart by UserState.
        ''' </summary>
        Public Overloads Sub Knjizi_StalnaAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal bSaGK As Boolean, ByVal DSPosto As System.Data.DataSet, ByVal sMessage As String)
            Me.Knjizi_StalnaAsync(FirmaID, xDS, bSaGK, DSPosto, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once and reports through Knjizi_StalnaCompleted.
        ''' sMessage is only an input here. The message sent back by the service reaches handlers
        ''' through the event args, not through this parameter.
        ''' </summary>
        Public Overloads Sub Knjizi_StalnaAsync(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal bSaGK As Boolean, ByVal DSPosto As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate is created on the first call and stored in a field, so later calls
            ' reuse the same instances instead of allocating new ones.
            If (Me.onBeginKnjizi_StalnaDelegate Is Nothing) Then
                Me.onBeginKnjizi_StalnaDelegate = AddressOf Me.OnBeginKnjizi_Stalna
            End If
            If (Me.onEndKnjizi_StalnaDelegate Is Nothing) Then
                Me.onEndKnjizi_StalnaDelegate = AddressOf Me.OnEndKnjizi_Stalna
            End If
            If (Me.onKnjizi_StalnaCompletedDelegate Is Nothing) Then
                Me.onKnjizi_StalnaCompletedDelegate = AddressOf Me.OnKnjizi_StalnaCompleted
            End If
            ' This array's order defines the indexes OnBeginKnjizi_Stalna reads: 0 FirmaID, 1 xDS,
            ' 2 bSaGK, 3 DSPosto, 4 sMessage.
            MyBase.InvokeAsync(Me.onBeginKnjizi_StalnaDelegate, New Object() {FirmaID, xDS, bSaGK, DSPosto, sMessage}, Me.onEndKnjizi_StalnaDelegate, Me.onKnjizi_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the service reply and returns its DataSet. sMessage is
        ''' passed by reference, so any value the channel writes into it replaces the caller's
        ''' string.
        ''' </summary>
        Public Function PopulateTreeListView_Stalna(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateTreeListView_Stalna
            Return MyBase.Channel.PopulateTreeListView_Stalna(Firma, iVrsta, iMjesec, iGodina, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of PopulateTreeListView_Stalna. It takes the same four inputs as the
        ''' blocking form, plus the callback and asyncState the channel hands back on completion.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginPopulateTreeListView_Stalna(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateTreeListView_Stalna
            Return MyBase.Channel.BeginPopulateTreeListView_Stalna(Firma, iVrsta, iMjesec, iGodina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun by BeginPopulateTreeListView_Stalna, filling sMessage by
        ''' reference and returning the DataSet from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndPopulateTreeListView_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateTreeListView_Stalna
            Return MyBase.Channel.EndPopulateTreeListView_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array from PopulateTreeListView_StalnaAsync: index 0 is Firma, 1 to 3 are
        ''' iVrsta, iMjesec and iGodina, and 4 is sMessage. All three Shorts were boxed as Short, so
        ''' the casts succeed. Swapping two of them in either place would still compile and run, but
        ''' would pass the year where the month belongs.
        ''' </summary>
        Private Function OnBeginPopulateTreeListView_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim iVrsta As Short = CType(inValues(1),Short)
            Dim iMjesec As Short = CType(inValues(2),Short)
            Dim iGodina As Short = CType(inValues(3),Short)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginPopulateTreeListView_Stalna(Firma, iVrsta, iMjesec, iGodina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End fills sMessage by reference, so the message is read into a local before both values
        ''' are packed. The array is {sMessage, DataSet}, so the DataSet sits at Results index 1.
        ''' </summary>
        Private Function OnEndPopulateTreeListView_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateTreeListView_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateTreeListView_StalnaCompleted only when a handler is attached, wrapping
        ''' the InvokeAsync result in the operation's own args type.
        ''' </summary>
        Private Sub OnPopulateTreeListView_StalnaCompleted(ByVal state As Object)
            If (Not (Me.PopulateTreeListView_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateTreeListView_StalnaCompleted(Me, New PopulateTreeListView_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateTreeListView_StalnaAsync(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal sMessage As String)
            Me.PopulateTreeListView_StalnaAsync(Firma, iVrsta, iMjesec, iGodina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based form that returns immediately. Like the other ...Async methods, it caches
        ''' its three delegates on first use.
        ''' </summary>
        Public Overloads Sub PopulateTreeListView_StalnaAsync(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateTreeListView_StalnaDelegate Is Nothing) Then
                Me.onBeginPopulateTreeListView_StalnaDelegate = AddressOf Me.OnBeginPopulateTreeListView_Stalna
            End If
            If (Me.onEndPopulateTreeListView_StalnaDelegate Is Nothing) Then
                Me.onEndPopulateTreeListView_StalnaDelegate = AddressOf Me.OnEndPopulateTreeListView_Stalna
            End If
            If (Me.onPopulateTreeListView_StalnaCompletedDelegate Is Nothing) Then
                Me.onPopulateTreeListView_StalnaCompletedDelegate = AddressOf Me.OnPopulateTreeListView_StalnaCompleted
            End If
            ' Array order must match OnBeginPopulateTreeListView_Stalna: 0 Firma, 1 iVrsta, 2
            ' iMjesec, 3 iGodina, 4 sMessage.
            MyBase.InvokeAsync(Me.onBeginPopulateTreeListView_StalnaDelegate, New Object() {Firma, iVrsta, iMjesec, iGodina, sMessage}, Me.onEndPopulateTreeListView_StalnaDelegate, Me.onPopulateTreeListView_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning the service's Boolean outcome for BrisiNalog_Stalna. sMessage is
        ''' passed by reference, so the reply's message replaces the caller's string.
        ''' </summary>
        Public Function BrisiNalog_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.BrisiNalog_Stalna
            Return MyBase.Channel.BrisiNalog_Stalna(Firma, VN, Nalog, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of BrisiNalog_Stalna; the IAsyncResult it returns is what
        ''' EndBrisiNalog_Stalna takes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisiNalog_Stalna(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBrisiNalog_Stalna
            Return MyBase.Channel.BeginBrisiNalog_Stalna(Firma, VN, Nalog, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply if needed, fills sMessage and returns the Boolean; service faults
        ''' surface here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisiNalog_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndBrisiNalog_Stalna
            Return MyBase.Channel.EndBrisiNalog_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma, 1 VN, 2 Nalog, 3 Godina and 4 sMessage. VN and Nalog are both strings,
        ''' so exchanging them in BrisiNalog_StalnaAsync would cast cleanly but send each value in
        ''' the other's place.
        ''' </summary>
        Private Function OnBeginBrisiNalog_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginBrisiNalog_Stalna(Firma, VN, Nalog, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, Boolean} in the same shape as the other single-out operations, so the
        ''' Boolean is at Results index 1.
        ''' </summary>
        Private Function OnEndBrisiNalog_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndBrisiNalog_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises BrisiNalog_StalnaCompleted only when a handler is attached; otherwise the outcome
        ''' is discarded.
        ''' </summary>
        Private Sub OnBrisiNalog_StalnaCompleted(ByVal state As Object)
            If (Not (Me.BrisiNalog_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiNalog_StalnaCompleted(Me, New BrisiNalog_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub BrisiNalog_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal sMessage As String)
            Me.BrisiNalog_StalnaAsync(Firma, VN, Nalog, Godina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three BrisiNalog_Stalna delegates on first use, then starts the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub BrisiNalog_StalnaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBrisiNalog_StalnaDelegate Is Nothing) Then
                Me.onBeginBrisiNalog_StalnaDelegate = AddressOf Me.OnBeginBrisiNalog_Stalna
            End If
            If (Me.onEndBrisiNalog_StalnaDelegate Is Nothing) Then
                Me.onEndBrisiNalog_StalnaDelegate = AddressOf Me.OnEndBrisiNalog_Stalna
            End If
            If (Me.onBrisiNalog_StalnaCompletedDelegate Is Nothing) Then
                Me.onBrisiNalog_StalnaCompletedDelegate = AddressOf Me.OnBrisiNalog_StalnaCompleted
            End If
            ' Array positions 0 to 4 must stay in the order OnBeginBrisiNalog_Stalna reads them.
            MyBase.InvokeAsync(Me.onBeginBrisiNalog_StalnaDelegate, New Object() {Firma, VN, Nalog, Godina, sMessage}, Me.onEndBrisiNalog_StalnaDelegate, Me.onBrisiNalog_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with only four inputs, returning the Boolean outcome and setting sMessage
        ''' by reference.
        ''' </summary>
        Public Function BrisiStavku_Stalna(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.BrisiStavku_Stalna
            Return MyBase.Channel.BrisiStavku_Stalna(Firma, xStavke, isDDC, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of BrisiStavku_Stalna. Its parameter list is one shorter than the
        ''' neighbouring operations, so sMessage comes directly after isDDC.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginBrisiStavku_Stalna(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBrisiStavku_Stalna
            Return MyBase.Channel.BeginBrisiStavku_Stalna(Firma, xStavke, isDDC, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BrisiStavku_Stalna call, filling sMessage and returning the Boolean result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndBrisiStavku_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndBrisiStavku_Stalna
            Return MyBase.Channel.EndBrisiStavku_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' This operation has only four inputs, so sMessage is at index 3, one position earlier
        ''' than in the neighbouring operations. Copying another operation's index 4 here would
        ''' throw IndexOutOfRangeException on the four-element array.
        ''' </summary>
        Private Function OnBeginBrisiStavku_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xStavke As String = CType(inValues(1),String)
            Dim isDDC As Boolean = CType(inValues(2),Boolean)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginBrisiStavku_Stalna(Firma, xStavke, isDDC, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is replaced by the End call. The Boolean result follows
        ''' it at index 1.
        ''' </summary>
        Private Function OnEndBrisiStavku_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndBrisiStavku_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises BrisiStavku_StalnaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnBrisiStavku_StalnaCompleted(ByVal state As Object)
            If (Not (Me.BrisiStavku_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiStavku_StalnaCompleted(Me, New BrisiStavku_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub BrisiStavku_StalnaAsync(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal sMessage As String)
            Me.BrisiStavku_StalnaAsync(Firma, xStavke, isDDC, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the BrisiStavku_Stalna delegates on first use and starts the call.
        ''' </summary>
        Public Overloads Sub BrisiStavku_StalnaAsync(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBrisiStavku_StalnaDelegate Is Nothing) Then
                Me.onBeginBrisiStavku_StalnaDelegate = AddressOf Me.OnBeginBrisiStavku_Stalna
            End If
            If (Me.onEndBrisiStavku_StalnaDelegate Is Nothing) Then
                Me.onEndBrisiStavku_StalnaDelegate = AddressOf Me.OnEndBrisiStavku_Stalna
            End If
            If (Me.onBrisiStavku_StalnaCompletedDelegate Is Nothing) Then
                Me.onBrisiStavku_StalnaCompletedDelegate = AddressOf Me.OnBrisiStavku_StalnaCompleted
            End If
            ' Four-element array: 0 Firma, 1 xStavke, 2 isDDC, 3 sMessage, matching
            ' OnBeginBrisiStavku_Stalna.
            MyBase.InvokeAsync(Me.onBeginBrisiStavku_StalnaDelegate, New Object() {Firma, xStavke, isDDC, sMessage}, Me.onEndBrisiStavku_StalnaDelegate, Me.onBrisiStavku_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a DataSet plus two flags and returns the DataSet from the
        ''' reply. sMessage is passed by reference.
        ''' </summary>
        Public Function Knjizi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal bKnjizi As Boolean, ByVal JeLiZbirno As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Knjizi
            Return MyBase.Channel.Knjizi(Firma, DS, bKnjizi, JeLiZbirno, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Knjizi; callback and asyncState pass unchanged to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginKnjizi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal bKnjizi As Boolean, ByVal JeLiZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKnjizi
            Return MyBase.Channel.BeginKnjizi(Firma, DS, bKnjizi, JeLiZbirno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the Knjizi reply if needed, fills sMessage and returns the reply's DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndKnjizi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKnjizi
            Return MyBase.Channel.EndKnjizi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is Firma, 1 DS, 2 bKnjizi, 3 JeLiZbirno and 4 sMessage. Indexes 2 and 3 are both
        ''' Boolean, so exchanging them in KnjiziAsync would compile and cast cleanly but invert the
        ''' meaning of the two flags.
        ''' </summary>
        Private Function OnBeginKnjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim bKnjizi As Boolean = CType(inValues(2),Boolean)
            Dim JeLiZbirno As Boolean = CType(inValues(3),Boolean)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginKnjizi(Firma, DS, bKnjizi, JeLiZbirno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, DataSet}, so handlers find the DataSet at Results index 1.
        ''' </summary>
        Private Function OnEndKnjizi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKnjizi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KnjiziCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnKnjiziCompleted(ByVal state As Object)
            If (Not (Me.KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KnjiziCompleted(Me, New KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub KnjiziAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal bKnjizi As Boolean, ByVal JeLiZbirno As Boolean, ByVal sMessage As String)
            Me.KnjiziAsync(Firma, DS, bKnjizi, JeLiZbirno, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Knjizi delegates on first use and starts the call.
        ''' </summary>
        Public Overloads Sub KnjiziAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal bKnjizi As Boolean, ByVal JeLiZbirno As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKnjiziDelegate Is Nothing) Then
                Me.onBeginKnjiziDelegate = AddressOf Me.OnBeginKnjizi
            End If
            If (Me.onEndKnjiziDelegate Is Nothing) Then
                Me.onEndKnjiziDelegate = AddressOf Me.OnEndKnjizi
            End If
            If (Me.onKnjiziCompletedDelegate Is Nothing) Then
                Me.onKnjiziCompletedDelegate = AddressOf Me.OnKnjiziCompleted
            End If
            ' Array order must match OnBeginKnjizi: 0 Firma, 1 DS, 2 bKnjizi, 3 JeLiZbirno, 4
            ' sMessage.
            MyBase.InvokeAsync(Me.onBeginKnjiziDelegate, New Object() {Firma, DS, bKnjizi, JeLiZbirno, sMessage}, Me.onEndKnjiziDelegate, Me.onKnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with two by-reference values, DatumNaloga and sMessage. Both can be
        ''' replaced by what the channel writes, alongside the Boolean result.
        ''' </summary>
        Public Function DaliVecPostojiOvajNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef DatumNaloga As Date, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.DaliVecPostojiOvajNalog
            Return MyBase.Channel.DaliVecPostojiOvajNalog(Firma, VN, Nalog, Godina, DatumNaloga, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of DaliVecPostojiOvajNalog; DatumNaloga and sMessage are passed by
        ''' reference like in the blocking form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginDaliVecPostojiOvajNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByRef DatumNaloga As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginDaliVecPostojiOvajNalog
            Return MyBase.Channel.BeginDaliVecPostojiOvajNalog(Firma, VN, Nalog, Godina, DatumNaloga, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End takes both by-reference values before the IAsyncResult, in the order DatumNaloga
        ''' then sMessage, and fills them from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndDaliVecPostojiOvajNalog(ByRef DatumNaloga As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndDaliVecPostojiOvajNalog
            Return MyBase.Channel.EndDaliVecPostojiOvajNalog(DatumNaloga, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six inputs: 0 Firma, 1 VN, 2 Nalog, 3 Godina, 4 DatumNaloga, 5 sMessage.
        ''' </summary>
        Private Function OnBeginDaliVecPostojiOvajNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            ' DatumNaloga was boxed as a Date in DaliVecPostojiOvajNalogAsync, so this cast
            ' unboxes it directly.
            Dim DatumNaloga As Date = CType(inValues(4),Date)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginDaliVecPostojiOvajNalog(Firma, VN, Nalog, Godina, DatumNaloga, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DatumNaloga starts at the default Date (midnight, 1 January 0001) and sMessage at
        ''' Nothing until End overwrites them. The array has three elements, {DatumNaloga, sMessage,
        ''' Boolean}, so the Boolean is at index 2 here rather than 1 as in the other operations.
        ''' </summary>
        Private Function OnEndDaliVecPostojiOvajNalog(ByVal result As System.IAsyncResult) As Object()
            Dim DatumNaloga As Date = Me.GetDefaultValueForInitialization(Of Date)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndDaliVecPostojiOvajNalog(DatumNaloga, sMessage, result)
            Return New Object() {DatumNaloga, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises DaliVecPostojiOvajNalogCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnDaliVecPostojiOvajNalogCompleted(ByVal state As Object)
            If (Not (Me.DaliVecPostojiOvajNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent DaliVecPostojiOvajNalogCompleted(Me, New DaliVecPostojiOvajNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. DatumNaloga is passed by value here, so the date sent back
        ''' by the service reaches handlers only through Results.
        ''' </summary>
        Public Overloads Sub DaliVecPostojiOvajNalogAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal DatumNaloga As Date, ByVal sMessage As String)
            Me.DaliVecPostojiOvajNalogAsync(Firma, VN, Nalog, Godina, DatumNaloga, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the DaliVecPostojiOvajNalog delegates on first use and starts the call.
        ''' </summary>
        Public Overloads Sub DaliVecPostojiOvajNalogAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal DatumNaloga As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginDaliVecPostojiOvajNalogDelegate Is Nothing) Then
                Me.onBeginDaliVecPostojiOvajNalogDelegate = AddressOf Me.OnBeginDaliVecPostojiOvajNalog
            End If
            If (Me.onEndDaliVecPostojiOvajNalogDelegate Is Nothing) Then
                Me.onEndDaliVecPostojiOvajNalogDelegate = AddressOf Me.OnEndDaliVecPostojiOvajNalog
            End If
            If (Me.onDaliVecPostojiOvajNalogCompletedDelegate Is Nothing) Then
                Me.onDaliVecPostojiOvajNalogCompletedDelegate = AddressOf Me.OnDaliVecPostojiOvajNalogCompleted
            End If
            ' Six-element array, indexes 0 to 5, in the order OnBeginDaliVecPostojiOvajNalog
            ' reads.
            MyBase.InvokeAsync(Me.onBeginDaliVecPostojiOvajNalogDelegate, New Object() {Firma, VN, Nalog, Godina, DatumNaloga, sMessage}, Me.onEndDaliVecPostojiOvajNalogDelegate, Me.onDaliVecPostojiOvajNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with seven inputs, including a date range OdDat to DoDat. It returns the
        ''' DataSet from the reply and sets sMessage by reference.
        ''' </summary>
        Public Function KUFKIF_Standard(ByVal Firma As String, ByVal KUFKIF As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal VN As String, ByVal Samo As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KUFKIF_Standard
            Return MyBase.Channel.KUFKIF_Standard(Firma, KUFKIF, OdDat, DoDat, Knjiga, VN, Samo, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of KUFKIF_Standard, with the same inputs as the blocking form plus
        ''' callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginKUFKIF_Standard(ByVal Firma As String, ByVal KUFKIF As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal VN As String, ByVal Samo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKUFKIF_Standard
            Return MyBase.Channel.BeginKUFKIF_Standard(Firma, KUFKIF, OdDat, DoDat, Knjiga, VN, Samo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a KUFKIF_Standard call, filling sMessage and returning the reply's DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndKUFKIF_Standard(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKUFKIF_Standard
            Return MyBase.Channel.EndKUFKIF_Standard(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Eight inputs: 0 Firma, 1 KUFKIF, 2 OdDat, 3 DoDat, 4 Knjiga, 5 VN, 6 Samo, 7 sMessage.
        ''' OdDat and DoDat share a type, as do the four strings. Swapping two same-typed entries in
        ''' KUFKIF_StandardAsync would therefore cast cleanly yet send, for example, the end date as
        ''' the start date.
        ''' </summary>
        Private Function OnBeginKUFKIF_Standard(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim KUFKIF As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim Knjiga As String = CType(inValues(4),String)
            Dim VN As String = CType(inValues(5),String)
            Dim Samo As Short = CType(inValues(6),Short)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginKUFKIF_Standard(Firma, KUFKIF, OdDat, DoDat, Knjiga, VN, Samo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {sMessage, DataSet}, so the DataSet is at Results index 1.
        ''' </summary>
        Private Function OnEndKUFKIF_Standard(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKUFKIF_Standard(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KUFKIF_StandardCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnKUFKIF_StandardCompleted(ByVal state As Object)
            If (Not (Me.KUFKIF_StandardCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KUFKIF_StandardCompleted(Me, New KUFKIF_StandardCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state; it forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub KUFKIF_StandardAsync(ByVal Firma As String, ByVal KUFKIF As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal VN As String, ByVal Samo As Short, ByVal sMessage As String)
            Me.KUFKIF_StandardAsync(Firma, KUFKIF, OdDat, DoDat, Knjiga, VN, Samo, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the KUFKIF_Standard delegates on first use and starts the call.
        ''' </summary>
        Public Overloads Sub KUFKIF_StandardAsync(ByVal Firma As String, ByVal KUFKIF As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal VN As String, ByVal Samo As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKUFKIF_StandardDelegate Is Nothing) Then
                Me.onBeginKUFKIF_StandardDelegate = AddressOf Me.OnBeginKUFKIF_Standard
            End If
            If (Me.onEndKUFKIF_StandardDelegate Is Nothing) Then
                Me.onEndKUFKIF_StandardDelegate = AddressOf Me.OnEndKUFKIF_Standard
            End If
            If (Me.onKUFKIF_StandardCompletedDelegate Is Nothing) Then
                Me.onKUFKIF_StandardCompletedDelegate = AddressOf Me.OnKUFKIF_StandardCompleted
            End If
            ' Array positions 0 to 7 must stay in the order OnBeginKUFKIF_Standard reads them.
            MyBase.InvokeAsync(Me.onBeginKUFKIF_StandardDelegate, New Object() {Firma, KUFKIF, OdDat, DoDat, Knjiga, VN, Samo, sMessage}, Me.onEndKUFKIF_StandardDelegate, Me.onKUFKIF_StandardCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' OdDat is passed by reference, unlike DoDat, so any value the channel writes back into it
        ''' replaces the caller's start date. sMessage is also passed by reference.
        ''' </summary>
        Public Function KIF_Prosireni(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal Samo As Short, ByVal Vrsta As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KIF_Prosireni
            Return MyBase.Channel.KIF_Prosireni(Firma, OdDat, DoDat, Knjiga, Samo, Vrsta, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of KIF_Prosireni, with OdDat and sMessage passed by reference as in
        ''' the blocking form. The returned IAsyncResult identifies this call for its matching End.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginKIF_Prosireni(ByVal Firma As String, ByRef OdDat As Date, ByVal DoDat As Date, ByVal Knjiga As String, ByVal Samo As Short, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKIF_Prosireni
            Return MyBase.Channel.BeginKIF_Prosireni(Firma, OdDat, DoDat, Knjiga, Samo, Vrsta, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
