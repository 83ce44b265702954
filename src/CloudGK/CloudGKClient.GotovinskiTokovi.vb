' Forwards accounting report and check operations to a remote service over a WCF channel, offering
' three call styles per operation: a blocking call, a Begin/End pair, and an event-based Async
' call. For the event style, the public Async overload packs its arguments into an object array
' and hands three delegates to ClientBase.InvokeAsync. OnBegin unpacks the array by fixed index
' and calls Begin. OnEnd calls End and packs the message and result into a new array, and
' OnCompleted raises the operation's own event from that. Delegate fields are created once, and
' array positions must agree between each Async overload and its OnBegin helper.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Starts the event-based call for the card report with eleven arguments. The array order
        ''' here, FirmaID at index 0 through nizKontaPLU at index 10, is the order the begin handler
        ''' reads back, so adding or moving a parameter means changing both places.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziPrometByteAsync(ByVal FirmaID As String, ByVal nazivIzvjestaja As String, ByVal nizKonta_ObrJed_SIFRA As String, ByVal nizPartnera As String, ByVal Valuta As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal IsPromet As Boolean, ByVal SamoTekuciPeriod As Boolean, ByVal Jezik As String, ByVal nizKontaPLU As String, ByVal userState As Object)
            ' Each of the three delegates is built only while its field is still Nothing, so the
            ' first call creates them and every later call reuses the same instances.
            If (Me.onBeginKarticeIzvjestajBrziPrometByteDelegate Is Nothing) Then
                Me.onBeginKarticeIzvjestajBrziPrometByteDelegate = AddressOf Me.OnBeginKarticeIzvjestajBrziPrometByte
            End If
            If (Me.onEndKarticeIzvjestajBrziPrometByteDelegate Is Nothing) Then
                Me.onEndKarticeIzvjestajBrziPrometByteDelegate = AddressOf Me.OnEndKarticeIzvjestajBrziPrometByte
            End If
            If (Me.onKarticeIzvjestajBrziPrometByteCompletedDelegate Is Nothing) Then
                Me.onKarticeIzvjestajBrziPrometByteCompletedDelegate = AddressOf Me.OnKarticeIzvjestajBrziPrometByteCompleted
            End If
            ' InvokeAsync calls the begin delegate with the array and calls the end delegate when
            ' the channel finishes. It then posts the completed delegate with the end delegate's
            ' object array as Results, together with any error, the cancel flag and userState.
            MyBase.InvokeAsync(Me.onBeginKarticeIzvjestajBrziPrometByteDelegate, New Object() {FirmaID, nazivIzvjestaja, nizKonta_ObrJed_SIFRA, nizPartnera, Valuta, OdDatuma, DoDatuma, IsPromet, SamoTekuciPeriod, Jezik, nizKontaPLU}, Me.onEndKarticeIzvjestajBrziPrometByteDelegate, Me.onKarticeIzvjestajBrziPrometByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the DataSet directly. Because sMessage is ByRef, the channel
        ''' can write the service's message back into the caller's own variable.
        ''' </summary>
        Public Function GK_GotovinskiTokovi(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_GotovinskiTokovi
            Return MyBase.Channel.GK_GotovinskiTokovi(FirmaID, OdDatum, DoDatum, sMessage)
        End Function
        
        ''' <summary>
        ''' The Advanced browsable state hides this from ordinary IntelliSense lists. A caller pairs
        ''' it with EndGK_GotovinskiTokovi, passing the IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_GotovinskiTokovi(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_GotovinskiTokovi
            Return MyBase.Channel.BeginGK_GotovinskiTokovi(FirmaID, OdDatum, DoDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both the sMessage output and the DataSet come from the finished call identified by
        ''' result, so this must be given the IAsyncResult from the matching Begin call on this
        ''' client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_GotovinskiTokovi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_GotovinskiTokovi
            Return MyBase.Channel.EndGK_GotovinskiTokovi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter with the shape InvokeAsync expects for a begin delegate. It reads the array
        ''' built by GK_GotovinskiTokoviAsync in the order FirmaID, OdDatum, DoDatum, sMessage.
        ''' </summary>
        Private Function OnBeginGK_GotovinskiTokovi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDatum As Date = CType(inValues(1),Date)
            Dim DoDatum As Date = CType(inValues(2),Date)
            ' sMessage is a local variable, so anything the Begin call writes into it through
            ' ByRef stays inside this method. The message returned by the service reaches event
            ' handlers through OnEndGK_GotovinskiTokovi instead.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginGK_GotovinskiTokovi(FirmaID, OdDatum, DoDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the channel signals completion. The array it returns is what the completed
        ''' handler later receives as Results.
        ''' </summary>
        Private Function OnEndGK_GotovinskiTokovi(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the default value for String, which is Nothing, and is then filled through
            ' the ByRef parameter of EndGK_GotovinskiTokovi.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndGK_GotovinskiTokovi(sMessage, result)
            ' The order matters: index 0 is the message and index 1 is the DataSet. The completed
            ' event arguments are built from this same array.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Receives the InvokeAsyncCompletedEventArgs that InvokeAsync posts as state, so the CType
        ''' cast below matches what the base class supplies.
        ''' </summary>
        Private Sub OnGK_GotovinskiTokoviCompleted(ByVal state As Object)
            ' GK_GotovinskiTokoviCompletedEvent is the event's backing field. When no handler is
            ' attached, no arguments object is built and nothing is raised.
            If (Not (Me.GK_GotovinskiTokoviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied across with Results, so handlers can
                ' check for a failure before reading the results.
                RaiseEvent GK_GotovinskiTokoviCompleted(Me, New GK_GotovinskiTokoviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Without a userState, handlers
        ''' cannot use that token to tell concurrent calls of this operation apart.
        ''' </summary>
        Public Overloads Sub GK_GotovinskiTokoviAsync(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal sMessage As String)
            Me.GK_GotovinskiTokoviAsync(FirmaID, OdDatum, DoDatum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The sMessage given here is only sent to the service as input. The message coming back is
        ''' read from the completed event, not from this argument.
        ''' </summary>
        Public Overloads Sub GK_GotovinskiTokoviAsync(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGK_GotovinskiTokoviDelegate Is Nothing) Then
                Me.onBeginGK_GotovinskiTokoviDelegate = AddressOf Me.OnBeginGK_GotovinskiTokovi
            End If
            If (Me.onEndGK_GotovinskiTokoviDelegate Is Nothing) Then
                Me.onEndGK_GotovinskiTokoviDelegate = AddressOf Me.OnEndGK_GotovinskiTokovi
            End If
            If (Me.onGK_GotovinskiTokoviCompletedDelegate Is Nothing) Then
                Me.onGK_GotovinskiTokoviCompletedDelegate = AddressOf Me.OnGK_GotovinskiTokoviCompleted
            End If
            ' The array has four entries, in the exact order OnBeginGK_GotovinskiTokovi reads them
            ' by index.
            MyBase.InvokeAsync(Me.onBeginGK_GotovinskiTokoviDelegate, New Object() {FirmaID, OdDatum, DoDatum, sMessage}, Me.onEndGK_GotovinskiTokoviDelegate, Me.onGK_GotovinskiTokoviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameter list as GK_GotovinskiTokovi, but forwarded to the channel's
        ''' GK_GotovinskiIndirektna operation. It returns that operation's DataSet and writes its
        ''' message into sMessage.
        ''' </summary>
        Public Function GK_GotovinskiIndirektna(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.GK_GotovinskiIndirektna
            Return MyBase.Channel.GK_GotovinskiIndirektna(FirmaID, OdDatum, DoDatum, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the operation without blocking. The callback and asyncState go straight to the
        ''' channel, which invokes the callback when the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_GotovinskiIndirektna(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_GotovinskiIndirektna
            Return MyBase.Channel.BeginGK_GotovinskiIndirektna(FirmaID, OdDatum, DoDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' If the call tied to result has not finished yet, this waits until it has. It then
        ''' returns the DataSet and sets sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_GotovinskiIndirektna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGK_GotovinskiIndirektna
            Return MyBase.Channel.EndGK_GotovinskiIndirektna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads four values by fixed index. If the array were shorter than four entries, or held a
        ''' value of another type at one of these positions, the CType conversions here would throw.
        ''' </summary>
        Private Function OnBeginGK_GotovinskiIndirektna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDatum As Date = CType(inValues(1),Date)
            Dim DoDatum As Date = CType(inValues(2),Date)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginGK_GotovinskiIndirektna(FirmaID, OdDatum, DoDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Mirrors OnEndGK_GotovinskiTokovi, collecting the message and the DataSet into a
        ''' two-entry array with the message first.
        ''' </summary>
        Private Function OnEndGK_GotovinskiIndirektna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndGK_GotovinskiIndirektna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base completion arguments into GK_GotovinskiIndirektnaCompletedEventArgs,
        ''' so handlers receive this operation's own argument type.
        ''' </summary>
        Private Sub OnGK_GotovinskiIndirektnaCompleted(ByVal state As Object)
            If (Not (Me.GK_GotovinskiIndirektnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GK_GotovinskiIndirektnaCompleted(Me, New GK_GotovinskiIndirektnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GK_GotovinskiIndirektnaAsync(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal sMessage As String)
            Me.GK_GotovinskiIndirektnaAsync(FirmaID, OdDatum, DoDatum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are cached per operation. This operation's three fields are therefore
        ''' separate from those of GK_GotovinskiTokovi, even though the helpers do the same work.
        ''' </summary>
        Public Overloads Sub GK_GotovinskiIndirektnaAsync(ByVal FirmaID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGK_GotovinskiIndirektnaDelegate Is Nothing) Then
                Me.onBeginGK_GotovinskiIndirektnaDelegate = AddressOf Me.OnBeginGK_GotovinskiIndirektna
            End If
            If (Me.onEndGK_GotovinskiIndirektnaDelegate Is Nothing) Then
                Me.onEndGK_GotovinskiIndirektnaDelegate = AddressOf Me.OnEndGK_GotovinskiIndirektna
            End If
            If (Me.onGK_GotovinskiIndirektnaCompletedDelegate Is Nothing) Then
                Me.onGK_GotovinskiIndirektnaCompletedDelegate = AddressOf Me.OnGK_GotovinskiIndirektnaCompleted
            End If
            ' Four entries, FirmaID at index 0 through sMessage at index 3, matching
            ' OnBeginGK_GotovinskiIndirektna.
            MyBase.InvokeAsync(Me.onBeginGK_GotovinskiIndirektnaDelegate, New Object() {FirmaID, OdDatum, DoDatum, sMessage}, Me.onEndGK_GotovinskiIndirektnaDelegate, Me.onGK_GotovinskiIndirektnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a single Datum rather than a date range, plus a Posiljalac string. Like the other
        ''' operations, it returns a DataSet and writes the service's message through sMessage.
        ''' </summary>
        Public Function KUF_KIF_UsporediGK(ByVal FirmaID As String, ByVal Datum As Date, ByVal Posiljalac As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KUF_KIF_UsporediGK
            Return MyBase.Channel.KUF_KIF_UsporediGK(FirmaID, Datum, Posiljalac, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the comparison call. The IAsyncResult it returns must later be passed to
        ''' EndKUF_KIF_UsporediGK.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKUF_KIF_UsporediGK(ByVal FirmaID As String, ByVal Datum As Date, ByVal Posiljalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKUF_KIF_UsporediGK
            Return MyBase.Channel.BeginKUF_KIF_UsporediGK(FirmaID, Datum, Posiljalac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the DataSet and the message from the finished comparison call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKUF_KIF_UsporediGK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKUF_KIF_UsporediGK
            Return MyBase.Channel.EndKUF_KIF_UsporediGK(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Here index 1 is a Date and index 2 is a String, unlike the date-range operations where
        ''' both are dates. The order must therefore match KUF_KIF_UsporediGKAsync exactly, or the
        ''' conversion at index 1 or 2 fails.
        ''' </summary>
        Private Function OnBeginKUF_KIF_UsporediGK(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim Posiljalac As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginKUF_KIF_UsporediGK(FirmaID, Datum, Posiljalac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same two-entry layout: the message at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndKUF_KIF_UsporediGK(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKUF_KIF_UsporediGK(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KUF_KIF_UsporediGKCompleted only when at least one handler is attached, wrapping
        ''' the posted base arguments in the operation's own type.
        ''' </summary>
        Private Sub OnKUF_KIF_UsporediGKCompleted(ByVal state As Object)
            If (Not (Me.KUF_KIF_UsporediGKCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KUF_KIF_UsporediGKCompleted(Me, New KUF_KIF_UsporediGKCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub KUF_KIF_UsporediGKAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal Posiljalac As String, ByVal sMessage As String)
            Me.KUF_KIF_UsporediGKAsync(FirmaID, Datum, Posiljalac, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates for this operation, then queues the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub KUF_KIF_UsporediGKAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal Posiljalac As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKUF_KIF_UsporediGKDelegate Is Nothing) Then
                Me.onBeginKUF_KIF_UsporediGKDelegate = AddressOf Me.OnBeginKUF_KIF_UsporediGK
            End If
            If (Me.onEndKUF_KIF_UsporediGKDelegate Is Nothing) Then
                Me.onEndKUF_KIF_UsporediGKDelegate = AddressOf Me.OnEndKUF_KIF_UsporediGK
            End If
            If (Me.onKUF_KIF_UsporediGKCompletedDelegate Is Nothing) Then
                Me.onKUF_KIF_UsporediGKCompletedDelegate = AddressOf Me.OnKUF_KIF_UsporediGKCompleted
            End If
            ' The array order FirmaID, Datum, Posiljalac, sMessage is the order
            ' OnBeginKUF_KIF_UsporediGK reads back.
            MyBase.InvokeAsync(Me.onBeginKUF_KIF_UsporediGKDelegate, New Object() {FirmaID, Datum, Posiljalac, sMessage}, Me.onEndKUF_KIF_UsporediGKDelegate, Me.onKUF_KIF_UsporediGKCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a String rather than a DataSet. The service's message comes back separately
        ''' through sMessage, so callers get two strings.
        ''' </summary>
        Public Function ProvjereKnjizenja(ByVal FirmaID As String, ByRef sMessage As String) As String Implements LineWin.CloudGK.ICloudGK.ProvjereKnjizenja
            Return MyBase.Channel.ProvjereKnjizenja(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the check call, taking only FirmaID and sMessage besides callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjereKnjizenja(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginProvjereKnjizenja
            Return MyBase.Channel.BeginProvjereKnjizenja(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the check's text result and fills sMessage from the finished call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProvjereKnjizenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndProvjereKnjizenja
            Return MyBase.Channel.EndProvjereKnjizenja(sMessage, result)
        End Function
        
        ''' <summary>
        ''' The array for this operation has only two entries: FirmaID at index 0 and sMessage at
        ''' index 1.
        ''' </summary>
        Private Function OnBeginProvjereKnjizenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginProvjereKnjizenja(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Because retVal is a String here, Results holds two strings: the message at index 0 and
        ''' the returned text at index 1.
        ''' </summary>
        Private Function OnEndProvjereKnjizenja(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndProvjereKnjizenja(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds ProvjereKnjizenjaCompletedEventArgs from the posted base arguments when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnProvjereKnjizenjaCompleted(ByVal state As Object)
            If (Not (Me.ProvjereKnjizenjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProvjereKnjizenjaCompleted(Me, New ProvjereKnjizenjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub ProvjereKnjizenjaAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.ProvjereKnjizenjaAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub ProvjereKnjizenjaAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginProvjereKnjizenjaDelegate Is Nothing) Then
                Me.onBeginProvjereKnjizenjaDelegate = AddressOf Me.OnBeginProvjereKnjizenja
            End If
            If (Me.onEndProvjereKnjizenjaDelegate Is Nothing) Then
                Me.onEndProvjereKnjizenjaDelegate = AddressOf Me.OnEndProvjereKnjizenja
            End If
            If (Me.onProvjereKnjizenjaCompletedDelegate Is Nothing) Then
                Me.onProvjereKnjizenjaCompletedDelegate = AddressOf Me.OnProvjereKnjizenjaCompleted
            End If
            ' Two entries, in the order OnBeginProvjereKnjizenja reads them.
            MyBase.InvokeAsync(Me.onBeginProvjereKnjizenjaDelegate, New Object() {FirmaID, sMessage}, Me.onEndProvjereKnjizenjaDelegate, Me.onProvjereKnjizenjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Seven arguments, including two Boolean flags, passed to the channel in the same order
        ''' and returning a DataSet.
        ''' </summary>
        Public Function Budzet_Report(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Budzet_Report
            Return MyBase.Channel.Budzet_Report(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the budget report. All seven request arguments, plus callback and
        ''' asyncState, go to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBudzet_Report(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBudzet_Report
            Return MyBase.Channel.BeginBudzet_Report(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the report DataSet and sets sMessage from the finished call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBudzet_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndBudzet_Report
            Return MyBase.Channel.EndBudzet_Report(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads seven entries at indexes 0 through 6. The two Booleans sit at 3 and 4, and
        ''' swapping them here or in Budzet_ReportAsync would change the request without any
        ''' conversion error, since both values are Boolean.
        ''' </summary>
        Private Function OnBeginBudzet_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim PodZbirovi As Boolean = CType(inValues(3),Boolean)
            Dim DrugiJezik As Boolean = CType(inValues(4),Boolean)
            Dim NizObrJed As String = CType(inValues(5),String)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginBudzet_Report(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the message at index 0 and the report DataSet at index 1.
        ''' </summary>
        Private Function OnEndBudzet_Report(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndBudzet_Report(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Budzet_ReportCompleted with the copied Results, Error, Cancelled and UserState
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnBudzet_ReportCompleted(ByVal state As Object)
            If (Not (Me.Budzet_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Budzet_ReportCompleted(Me, New Budzet_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Budzet_ReportAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal sMessage As String)
            Me.Budzet_ReportAsync(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the delegates for this operation, then queues the call.
        ''' </summary>
        Public Overloads Sub Budzet_ReportAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBudzet_ReportDelegate Is Nothing) Then
                Me.onBeginBudzet_ReportDelegate = AddressOf Me.OnBeginBudzet_Report
            End If
            If (Me.onEndBudzet_ReportDelegate Is Nothing) Then
                Me.onEndBudzet_ReportDelegate = AddressOf Me.OnEndBudzet_Report
            End If
            If (Me.onBudzet_ReportCompletedDelegate Is Nothing) Then
                Me.onBudzet_ReportCompletedDelegate = AddressOf Me.OnBudzet_ReportCompleted
            End If
            ' Seven entries, Firma at index 0 through sMessage at index 6, matching
            ' OnBeginBudzet_Report.
            MyBase.InvokeAsync(Me.onBeginBudzet_ReportDelegate, New Object() {Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, sMessage}, Me.onEndBudzet_ReportDelegate, Me.onBudzet_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same as Budzet_Report except for bBezZAKK, which comes between NizObrJed and sMessage.
        ''' </summary>
        Public Function Budzet_Report2(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal bBezZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Budzet_Report2
            Return MyBase.Channel.Budzet_Report2(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, bBezZAKK, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the second budget report. bBezZAKK is passed in the same position as in
        ''' the blocking call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBudzet_Report2(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal bBezZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBudzet_Report2
            Return MyBase.Channel.BeginBudzet_Report2(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, bBezZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and sets sMessage for the call identified by result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBudzet_Report2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndBudzet_Report2
            Return MyBase.Channel.EndBudzet_Report2(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Inserting bBezZAKK moves sMessage from index 6, as in OnBeginBudzet_Report, to index 7
        ''' here. Each report's helper must use its own layout.
        ''' </summary>
        Private Function OnBeginBudzet_Report2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim PodZbirovi As Boolean = CType(inValues(3),Boolean)
            Dim DrugiJezik As Boolean = CType(inValues(4),Boolean)
            Dim NizObrJed As String = CType(inValues(5),String)
            ' bBezZAKK is at index 6, right after NizObrJed at index 5.
            Dim bBezZAKK As Boolean = CType(inValues(6),Boolean)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginBudzet_Report2(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, bBezZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the same two-entry result layout as the other DataSet operations.
        ''' </summary>
        Private Function OnEndBudzet_Report2(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndBudzet_Report2(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds Budzet_Report2CompletedEventArgs from the posted arguments when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnBudzet_Report2Completed(ByVal state As Object)
            If (Not (Me.Budzet_Report2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Budzet_Report2Completed(Me, New Budzet_Report2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Budzet_Report2Async(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal bBezZAKK As Boolean, ByVal sMessage As String)
            Me.Budzet_Report2Async(Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, bBezZAKK, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates this operation's three delegates on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub Budzet_Report2Async(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal NizObrJed As String, ByVal bBezZAKK As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBudzet_Report2Delegate Is Nothing) Then
                Me.onBeginBudzet_Report2Delegate = AddressOf Me.OnBeginBudzet_Report2
            End If
            If (Me.onEndBudzet_Report2Delegate Is Nothing) Then
                Me.onEndBudzet_Report2Delegate = AddressOf Me.OnEndBudzet_Report2
            End If
            If (Me.onBudzet_Report2CompletedDelegate Is Nothing) Then
                Me.onBudzet_Report2CompletedDelegate = AddressOf Me.OnBudzet_Report2Completed
            End If
            ' Eight entries, ending with bBezZAKK at index 6 and sMessage at index 7, in the order
            ' OnBeginBudzet_Report2 reads them.
            MyBase.InvokeAsync(Me.onBeginBudzet_Report2Delegate, New Object() {Firma, OdDat, DoDat, PodZbirovi, DrugiJezik, NizObrJed, bBezZAKK, sMessage}, Me.onEndBudzet_Report2Delegate, Me.onBudzet_Report2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a date range and the uzmiZAKK flag, returns a DataSet, and writes the service's
        ''' message through sMessage.
        ''' </summary>
        Public Function Galrania_1(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal uzmiZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Galrania_1
            Return MyBase.Channel.Galrania_1(FirmaID, OdDat, DoDat, uzmiZAKK, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of Galrania_1. All arguments, plus callback and asyncState, go straight to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGalrania_1(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal uzmiZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGalrania_1
            Return MyBase.Channel.BeginGalrania_1(FirmaID, OdDat, DoDat, uzmiZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and fills sMessage from the finished call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGalrania_1(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndGalrania_1
            Return MyBase.Channel.EndGalrania_1(sMessage, result)
        End Function
        
        Private Function OnBeginGalrania_1(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim uzmiZAKK As Boolean = CType(inValues(3),Boolean)
            ' The indexes are 0 FirmaID, 1 OdDat, 2 DoDat, 3 uzmiZAKK, 4 sMessage, and they must
            ' match the array built by the Galrania_1Async overload that takes userState.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginGalrania_1(FirmaID, OdDat, DoDat, uzmiZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the message at index 0 and the DataSet at index 1 for the completed handler.
        ''' </summary>
        Private Function OnEndGalrania_1(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndGalrania_1(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Galrania_1Completed when a handler is attached, wrapping the posted base
        ''' arguments in Galrania_1CompletedEventArgs.
        ''' </summary>
        Private Sub OnGalrania_1Completed(ByVal state As Object)
            If (Not (Me.Galrania_1CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Galrania_1Completed(Me, New Galrania_1CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds Nothing as userState and hands off to the longer overload. This overload builds no
        ''' array of its own and does not call InvokeAsync itself.
        ''' </summary>
        Public Overloads Sub Galrania_1Async(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal uzmiZAKK As Boolean, ByVal sMessage As String)
            Me.Galrania_1Async(FirmaID, OdDat, DoDat, uzmiZAKK, sMessage, Nothing)
        End Sub
        
    End Class
    
End Namespace
