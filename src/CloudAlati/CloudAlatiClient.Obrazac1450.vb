' Client-side proxy calls for a remote service contract, forwarded to the channel held by the WCF
' ClientBase. Operations appear as blocking calls, Begin/End pairs and event-based Async calls.
' For the event-based form, a public ...Async method packs its arguments into an Object array and
' hands three delegates to ClientBase.InvokeAsync. An OnBegin method unpacks the array by position
' and calls Begin, an OnEnd method calls End and packs the results into a new array, and an
' OnCompleted method raises the matching ...Completed event. The delegates live in per-operation
' fields of this partial class and are built on first use, and each packed array's order is the
' contract between the method that builds it and the one that reads it.
Namespace CloudAlati
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati


        ''' <summary>
        ''' Begin step of the InvokeAsync path. inValues is the array built in
        ''' Obrazac1450_BrisiAsync, so index 0 is Firma and index 1 is BR; for example {"F1", "17"}
        ''' gives Firma="F1" and BR="17".
        ''' </summary>
        Private Function OnBeginObrazac1450_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim BR As String = CType(inValues(1), String)
            ' Passes the callback and asyncState that InvokeAsync supplied straight through, so
            ' that InvokeAsync can later match the completion to this call.
            Return Me.BeginObrazac1450_Brisi(Firma, BR, callback, asyncState)
        End Function

        Private Function OnEndObrazac1450_Brisi(ByVal result As System.IAsyncResult) As Object()
            ' EndObrazac1450_Brisi rethrows any fault or communication error from the call;
            ' InvokeAsync catches it and reports it through the completed args' Error instead of
            ' Results.
            Dim Obrazac1450_BrisiResult As Boolean = Me.EndObrazac1450_Brisi(result)
            ' Wraps the Boolean in a one-element array, so True becomes {True}; this array is what
            ' the completed event args later receive as Results.
            Return New Object() {Obrazac1450_BrisiResult}
        End Function

        Private Sub OnObrazac1450_BrisiCompleted(ByVal state As Object)
            ' When no handler is attached, no event args are built and the outcome, including any
            ' error, is dropped.
            If (Not (Me.Obrazac1450_BrisiCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its own completion args as state; the cast relies on that and
                ' would throw for any other object.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Copies the results, error, cancellation flag and caller's userState into the
                ' operation-specific args. InvokeAsync runs this through the synchronization
                ' context captured at the call, such as a UI thread.
                RaiseEvent Obrazac1450_BrisiCompleted(Me, New Obrazac1450_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Obrazac1450_BrisiAsync(ByVal Firma As String, ByVal BR As String)
            ' Passes Nothing as userState, so handlers cannot tell overlapping Brisi calls apart
            ' by their state.
            Me.Obrazac1450_BrisiAsync(Firma, BR, Nothing)
        End Sub

        Public Overloads Sub Obrazac1450_BrisiAsync(ByVal Firma As String, ByVal BR As String, ByVal userState As Object)
            ' Each of the three delegates is created only on the first call on this client
            ' instance and reused afterwards, so repeated calls do not allocate new delegates.
            If (Me.onBeginObrazac1450_BrisiDelegate Is Nothing) Then
                Me.onBeginObrazac1450_BrisiDelegate = AddressOf Me.OnBeginObrazac1450_Brisi
            End If
            If (Me.onEndObrazac1450_BrisiDelegate Is Nothing) Then
                Me.onEndObrazac1450_BrisiDelegate = AddressOf Me.OnEndObrazac1450_Brisi
            End If
            If (Me.onObrazac1450_BrisiCompletedDelegate Is Nothing) Then
                Me.onObrazac1450_BrisiCompletedDelegate = AddressOf Me.OnObrazac1450_BrisiCompleted
            End If
            ' The array order {Firma, BR} must match the indexes read in OnBeginObrazac1450_Brisi.
            ' This call returns at once, and the result arrives later through
            ' Obrazac1450_BrisiCompleted.
            MyBase.InvokeAsync(Me.onBeginObrazac1450_BrisiDelegate, New Object() {Firma, BR}, Me.onEndObrazac1450_BrisiDelegate, Me.onObrazac1450_BrisiCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' Blocks until the service replies and returns its String unchanged; faults surface here
        ''' as exceptions rather than through an event.
        ''' </summary>
        Public Function Obrazac1450_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As String Implements LineWin.CloudAlati.ICloudAlati.Obrazac1450_Snimi
            Return MyBase.Channel.Obrazac1450_Snimi(Firma, DS, isNew)
        End Function

        ''' <summary>
        ''' Hidden from IntelliSense by default. OnBeginObrazac1450_Snimi uses it, and a caller
        ''' using it directly must later pass the returned IAsyncResult to EndObrazac1450_Snimi to
        ''' get the String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginObrazac1450_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginObrazac1450_Snimi
            Return MyBase.Channel.BeginObrazac1450_Snimi(Firma, DS, isNew, callback, asyncState)
        End Function

        ''' <summary>
        ''' Needs the IAsyncResult from the matching Begin call; it waits if the call has not
        ''' finished and throws any error the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndObrazac1450_Snimi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndObrazac1450_Snimi
            Return MyBase.Channel.EndObrazac1450_Snimi(result)
        End Function

        ''' <summary>
        ''' Reads the three values in the order Obrazac1450_SnimiAsync packed them; {"F1", ds, True}
        ''' yields isNew=True after index 2 is unboxed to Boolean.
        ''' </summary>
        Private Function OnBeginObrazac1450_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim DS As System.Data.DataSet = CType(inValues(1), System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2), Boolean)
            Return Me.BeginObrazac1450_Snimi(Firma, DS, isNew, callback, asyncState)
        End Function

        Private Function OnEndObrazac1450_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' Runs after the channel signals completion; the returned String becomes Results(0)
            ' for Obrazac1450_SnimiCompletedEventArgs.
            Dim Obrazac1450_SnimiResult As String = Me.EndObrazac1450_Snimi(result)
            Return New Object() {Obrazac1450_SnimiResult}
        End Function

        Private Sub OnObrazac1450_SnimiCompleted(ByVal state As Object)
            ' Same subscriber check as the other completion handlers; without a handler the saved
            ' result is never seen.
            If (Not (Me.Obrazac1450_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' e.Results is Nothing when e.Error is set, so handlers should check Error before
                ' reading the result.
                RaiseEvent Obrazac1450_SnimiCompleted(Me, New Obrazac1450_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Obrazac1450_SnimiAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean)
            ' Overload without userState; forwards Nothing.
            Me.Obrazac1450_SnimiAsync(Firma, DS, isNew, Nothing)
        End Sub

        Public Overloads Sub Obrazac1450_SnimiAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal userState As Object)
            ' Uses its own three delegate fields, separate from the other operations, so each
            ' operation's callbacks stay distinct.
            If (Me.onBeginObrazac1450_SnimiDelegate Is Nothing) Then
                Me.onBeginObrazac1450_SnimiDelegate = AddressOf Me.OnBeginObrazac1450_Snimi
            End If
            If (Me.onEndObrazac1450_SnimiDelegate Is Nothing) Then
                Me.onEndObrazac1450_SnimiDelegate = AddressOf Me.OnEndObrazac1450_Snimi
            End If
            If (Me.onObrazac1450_SnimiCompletedDelegate Is Nothing) Then
                Me.onObrazac1450_SnimiCompletedDelegate = AddressOf Me.OnObrazac1450_SnimiCompleted
            End If
            ' isNew sits at index 2 and DS at index 1; OnBeginObrazac1450_Snimi casts exactly
            ' those positions, so reordering this array would break the casts.
            MyBase.InvokeAsync(Me.onBeginObrazac1450_SnimiDelegate, New Object() {Firma, DS, isNew}, Me.onEndObrazac1450_SnimiDelegate, Me.onObrazac1450_SnimiCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' Returns the DataSet deserialized from the reply, or Nothing if the service sent none, so
        ''' callers should check before reading tables.
        ''' </summary>
        Public Function Obrazac1450_Print(ByVal Firma As String, ByVal BR As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Obrazac1450_Print
            Return MyBase.Channel.Obrazac1450_Print(Firma, BR)
        End Function

        ''' <summary>
        ''' Advanced-only Begin form for Print; pair each call with EndObrazac1450_Print on the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginObrazac1450_Print(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginObrazac1450_Print
            Return MyBase.Channel.BeginObrazac1450_Print(Firma, BR, callback, asyncState)
        End Function

        ''' <summary>
        ''' Produces the DataSet for a finished Print call, or throws the error it ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndObrazac1450_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndObrazac1450_Print
            Return MyBase.Channel.EndObrazac1450_Print(result)
        End Function

        ''' <summary>
        ''' Unpacks {Firma, BR} from the array built in Obrazac1450_PrintAsync, by the same
        ''' positions as the Brisi path.
        ''' </summary>
        Private Function OnBeginObrazac1450_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim BR As String = CType(inValues(1), String)
            Return Me.BeginObrazac1450_Print(Firma, BR, callback, asyncState)
        End Function

        Private Function OnEndObrazac1450_Print(ByVal result As System.IAsyncResult) As Object()
            ' On success the DataSet is placed at Results(0); on failure this throws and
            ' InvokeAsync records the error instead.
            Dim Obrazac1450_PrintResult As System.Data.DataSet = Me.EndObrazac1450_Print(result)
            Return New Object() {Obrazac1450_PrintResult}
        End Function

        Private Sub OnObrazac1450_PrintCompleted(ByVal state As Object)
            ' With no subscriber to Obrazac1450_PrintCompleted, the fetched DataSet is discarded.
            If (Not (Me.Obrazac1450_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' The args object carries userState back, so a caller that starts several prints
                ' can match each reply to its request.
                RaiseEvent Obrazac1450_PrintCompleted(Me, New Obrazac1450_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Obrazac1450_PrintAsync(ByVal Firma As String, ByVal BR As String)
            ' Shorthand overload; userState is Nothing.
            Me.Obrazac1450_PrintAsync(Firma, BR, Nothing)
        End Sub

        Public Overloads Sub Obrazac1450_PrintAsync(ByVal Firma As String, ByVal BR As String, ByVal userState As Object)
            ' First call on this instance builds the Print delegates; later calls reuse them.
            If (Me.onBeginObrazac1450_PrintDelegate Is Nothing) Then
                Me.onBeginObrazac1450_PrintDelegate = AddressOf Me.OnBeginObrazac1450_Print
            End If
            If (Me.onEndObrazac1450_PrintDelegate Is Nothing) Then
                Me.onEndObrazac1450_PrintDelegate = AddressOf Me.OnEndObrazac1450_Print
            End If
            If (Me.onObrazac1450_PrintCompletedDelegate Is Nothing) Then
                Me.onObrazac1450_PrintCompletedDelegate = AddressOf Me.OnObrazac1450_PrintCompleted
            End If
            ' Starts the call without blocking; completion is reported only through the
            ' Obrazac1450_PrintCompleted event.
            MyBase.InvokeAsync(Me.onBeginObrazac1450_PrintDelegate, New Object() {Firma, BR}, Me.onEndObrazac1450_PrintDelegate, Me.onObrazac1450_PrintCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' Blocking copy call; returns the service's String reply as is, and failures surface as
        ''' exceptions.
        ''' </summary>
        Public Function Obrazac1450_Copy(ByVal Firma As String, ByVal BR As String) As String Implements LineWin.CloudAlati.ICloudAlati.Obrazac1450_Copy
            Return MyBase.Channel.Obrazac1450_Copy(Firma, BR)
        End Function

        ''' <summary>
        ''' Advanced Begin form; the callback and asyncState go through to the channel untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginObrazac1450_Copy(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginObrazac1450_Copy
            Return MyBase.Channel.BeginObrazac1450_Copy(Firma, BR, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes a Copy call started with BeginObrazac1450_Copy, returning its String or
        ''' throwing its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndObrazac1450_Copy(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndObrazac1450_Copy
            Return MyBase.Channel.EndObrazac1450_Copy(result)
        End Function

        ''' <summary>
        ''' Index 0 is Firma and index 1 is BR, as packed by Obrazac1450_CopyAsync.
        ''' </summary>
        Private Function OnBeginObrazac1450_Copy(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            Dim BR As String = CType(inValues(1), String)
            Return Me.BeginObrazac1450_Copy(Firma, BR, callback, asyncState)
        End Function

        Private Function OnEndObrazac1450_Copy(ByVal result As System.IAsyncResult) As Object()
            ' The single String result is wrapped as a one-element array for the completed args.
            Dim Obrazac1450_CopyResult As String = Me.EndObrazac1450_Copy(result)
            Return New Object() {Obrazac1450_CopyResult}
        End Function

        Private Sub OnObrazac1450_CopyCompleted(ByVal state As Object)
            ' Raising is skipped entirely when Obrazac1450_CopyCompleted has no handlers.
            If (Not (Me.Obrazac1450_CopyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Handlers should test Error before using the result, since Results is Nothing
                ' after a failure.
                RaiseEvent Obrazac1450_CopyCompleted(Me, New Obrazac1450_CopyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub Obrazac1450_CopyAsync(ByVal Firma As String, ByVal BR As String)
            ' No-userState overload of the Copy call.
            Me.Obrazac1450_CopyAsync(Firma, BR, Nothing)
        End Sub

        Public Overloads Sub Obrazac1450_CopyAsync(ByVal Firma As String, ByVal BR As String, ByVal userState As Object)
            ' Lazy, per-instance creation of the Copy delegates, the same as for the other
            ' operations.
            If (Me.onBeginObrazac1450_CopyDelegate Is Nothing) Then
                Me.onBeginObrazac1450_CopyDelegate = AddressOf Me.OnBeginObrazac1450_Copy
            End If
            If (Me.onEndObrazac1450_CopyDelegate Is Nothing) Then
                Me.onEndObrazac1450_CopyDelegate = AddressOf Me.OnEndObrazac1450_Copy
            End If
            If (Me.onObrazac1450_CopyCompletedDelegate Is Nothing) Then
                Me.onObrazac1450_CopyCompletedDelegate = AddressOf Me.OnObrazac1450_CopyCompleted
            End If
            ' The array {Firma, BR} must keep this order for OnBeginObrazac1450_Copy.
            MyBase.InvokeAsync(Me.onBeginObrazac1450_CopyDelegate, New Object() {Firma, BR}, Me.onEndObrazac1450_CopyDelegate, Me.onObrazac1450_CopyCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' Blocking import call; Firma, ZagID, the DataSet and the SaBrisanjem flag go to the
        ''' service unchanged, and its String reply is returned.
        ''' </summary>
        Public Function SS_INV_XMLImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String Implements LineWin.CloudAlati.ICloudAlati.SS_INV_XMLImport
            Return MyBase.Channel.SS_INV_XMLImport(Firma, ZagID, DS, SaBrisanjem)
        End Function

        ''' <summary>
        ''' Advanced Begin form of the import; complete it with EndSS_INV_XMLImport on the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginSS_INV_XMLImport(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginSS_INV_XMLImport
            Return MyBase.Channel.BeginSS_INV_XMLImport(Firma, ZagID, DS, SaBrisanjem, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the import's String reply for a finished Begin call, or throws its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndSS_INV_XMLImport(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndSS_INV_XMLImport
            Return MyBase.Channel.EndSS_INV_XMLImport(result)
        End Function

        ''' <summary>
        ''' Unpacks four values whose positions match SS_INV_XMLImportAsync: Firma, ZagID, DS,
        ''' SaBrisanjem.
        ''' </summary>
        Private Function OnBeginSS_INV_XMLImport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim Firma As String = CType(inValues(0), String)
            ' CType from Object unboxes the Integer that SS_INV_XMLImportAsync boxed; for example
            ' a ZagID of 42 comes back as 42.
            Dim ZagID As Integer = CType(inValues(1), Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2), System.Data.DataSet)
            ' Index 3 becomes the Boolean SaBrisanjem; packing the array in a different order
            ' would make these casts throw.
            Dim SaBrisanjem As Boolean = CType(inValues(3), Boolean)
            Return Me.BeginSS_INV_XMLImport(Firma, ZagID, DS, SaBrisanjem, callback, asyncState)
        End Function

        Private Function OnEndSS_INV_XMLImport(ByVal result As System.IAsyncResult) As Object()
            ' The String reply is stored at Results(0) for the completed args.
            Dim SS_INV_XMLImportResult As String = Me.EndSS_INV_XMLImport(result)
            Return New Object() {SS_INV_XMLImportResult}
        End Function

        Private Sub OnSS_INV_XMLImportCompleted(ByVal state As Object)
            ' The result is dropped when SS_INV_XMLImportCompleted has no subscribers.
            If (Not (Me.SS_INV_XMLImportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Builds the import-specific args from the generic completion args; Error is set
                ' and Results is Nothing on failure.
                RaiseEvent SS_INV_XMLImportCompleted(Me, New SS_INV_XMLImportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub SS_INV_XMLImportAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean)
            ' Forwards with Nothing as userState.
            Me.SS_INV_XMLImportAsync(Firma, ZagID, DS, SaBrisanjem, Nothing)
        End Sub

        Public Overloads Sub SS_INV_XMLImportAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal userState As Object)
            ' The import delegates are built once per client instance and reused.
            If (Me.onBeginSS_INV_XMLImportDelegate Is Nothing) Then
                Me.onBeginSS_INV_XMLImportDelegate = AddressOf Me.OnBeginSS_INV_XMLImport
            End If
            If (Me.onEndSS_INV_XMLImportDelegate Is Nothing) Then
                Me.onEndSS_INV_XMLImportDelegate = AddressOf Me.OnEndSS_INV_XMLImport
            End If
            If (Me.onSS_INV_XMLImportCompletedDelegate Is Nothing) Then
                Me.onSS_INV_XMLImportCompletedDelegate = AddressOf Me.OnSS_INV_XMLImportCompleted
            End If
            ' Four-element array in parameter order; ZagID and SaBrisanjem are boxed here and
            ' unboxed in OnBeginSS_INV_XMLImport.
            MyBase.InvokeAsync(Me.onBeginSS_INV_XMLImportDelegate, New Object() {Firma, ZagID, DS, SaBrisanjem}, Me.onEndSS_INV_XMLImportDelegate, Me.onSS_INV_XMLImportCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' sMessage is ByRef: its value is sent with the request, and after return the variable
        ''' holds the message the service sent back alongside the byte array.
        ''' </summary>
        Public Function SS_INV_XMLExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.SS_INV_XMLExport
            Return MyBase.Channel.SS_INV_XMLExport(FirmaID, ZagID, ObrJed_PraznoSve, sMessage)
        End Function

        ''' <summary>
        ''' The sMessage passed here is only sent; the service's returned message is obtained
        ''' through EndSS_INV_XMLExport's ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginSS_INV_XMLExport(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginSS_INV_XMLExport
            Return MyBase.Channel.BeginSS_INV_XMLExport(FirmaID, ZagID, ObrJed_PraznoSve, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' sMessage comes first and is filled from the reply, so callers must pass a variable whose
        ''' earlier contents will be replaced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndSS_INV_XMLExport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndSS_INV_XMLExport
            Return MyBase.Channel.EndSS_INV_XMLExport(sMessage, result)
        End Function

        ''' <summary>
        ''' Unpacks four String values in the order packed by SS_INV_XMLExportAsync.
        ''' </summary>
        Private Function OnBeginSS_INV_XMLExport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim ZagID As String = CType(inValues(1), String)
            Dim ObrJed_PraznoSve As String = CType(inValues(2), String)
            ' sMessage is copied into a local and passed ByRef, so any change Begin makes stays in
            ' this local and is discarded.
            Dim sMessage As String = CType(inValues(3), String)
            Return Me.BeginSS_INV_XMLExport(FirmaID, ZagID, ObrJed_PraznoSve, sMessage, callback, asyncState)
        End Function

        Private Function OnEndSS_INV_XMLExport(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing, giving the ByRef
            ' argument a definite starting value before End overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim SS_INV_XMLExportResult As Byte() = Me.EndSS_INV_XMLExport(sMessage, result)
            ' Results order is {sMessage, bytes}: index 0 is the returned message and index 1 the
            ' byte array, and SS_INV_XMLExportCompletedEventArgs receives the array in this order.
            Return New Object() {sMessage, SS_INV_XMLExportResult}
        End Function

        Private Sub OnSS_INV_XMLExportCompleted(ByVal state As Object)
            ' With no handler attached, both the returned message and the byte array are lost.
            If (Not (Me.SS_INV_XMLExportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' On failure Results is Nothing, so neither the message nor the bytes are
                ' available, and Error holds the exception.
                RaiseEvent SS_INV_XMLExportCompleted(Me, New SS_INV_XMLExportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the blocking form, sMessage is ByVal here: it is only sent, and the service's
        ''' message comes back through the completed event's results.
        ''' </summary>
        Public Overloads Sub SS_INV_XMLExportAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByVal sMessage As String)
            Me.SS_INV_XMLExportAsync(FirmaID, ZagID, ObrJed_PraznoSve, sMessage, Nothing)
        End Sub

        Public Overloads Sub SS_INV_XMLExportAsync(ByVal FirmaID As String, ByVal ZagID As String, ByVal ObrJed_PraznoSve As String, ByVal sMessage As String, ByVal userState As Object)
            ' Lazily builds the export delegates on first use on this instance.
            If (Me.onBeginSS_INV_XMLExportDelegate Is Nothing) Then
                Me.onBeginSS_INV_XMLExportDelegate = AddressOf Me.OnBeginSS_INV_XMLExport
            End If
            If (Me.onEndSS_INV_XMLExportDelegate Is Nothing) Then
                Me.onEndSS_INV_XMLExportDelegate = AddressOf Me.OnEndSS_INV_XMLExport
            End If
            If (Me.onSS_INV_XMLExportCompletedDelegate Is Nothing) Then
                Me.onSS_INV_XMLExportCompletedDelegate = AddressOf Me.OnSS_INV_XMLExportCompleted
            End If
            ' sMessage travels at index 3 only as an input value; the reply's message is read
            ' later by OnEndSS_INV_XMLExport.
            MyBase.InvokeAsync(Me.onBeginSS_INV_XMLExportDelegate, New Object() {FirmaID, ZagID, ObrJed_PraznoSve, sMessage}, Me.onEndSS_INV_XMLExportDelegate, Me.onSS_INV_XMLExportCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' Blocking call returning the DataSet the service builds from FirmaID and Jezik, or
        ''' Nothing if the reply carries none.
        ''' </summary>
        Public Function CRM_PopulateGridPartneri(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_PopulateGridPartneri
            Return MyBase.Channel.CRM_PopulateGridPartneri(FirmaID, Jezik)
        End Function

        ''' <summary>
        ''' Advanced Begin form; pair it with EndCRM_PopulateGridPartneri.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_PopulateGridPartneri(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_PopulateGridPartneri
            Return MyBase.Channel.BeginCRM_PopulateGridPartneri(FirmaID, Jezik, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the DataSet for a finished Begin call or throws the error it ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_PopulateGridPartneri(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_PopulateGridPartneri
            Return MyBase.Channel.EndCRM_PopulateGridPartneri(result)
        End Function

        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is Jezik, as packed by CRM_PopulateGridPartneriAsync.
        ''' </summary>
        Private Function OnBeginCRM_PopulateGridPartneri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim Jezik As String = CType(inValues(1), String)
            Return Me.BeginCRM_PopulateGridPartneri(FirmaID, Jezik, callback, asyncState)
        End Function

        Private Function OnEndCRM_PopulateGridPartneri(ByVal result As System.IAsyncResult) As Object()
            ' The DataSet is placed at Results(0); on failure this throws and InvokeAsync reports
            ' the error.
            Dim CRM_PopulateGridPartneriResult As System.Data.DataSet = Me.EndCRM_PopulateGridPartneri(result)
            Return New Object() {CRM_PopulateGridPartneriResult}
        End Function

        Private Sub OnCRM_PopulateGridPartneriCompleted(ByVal state As Object)
            ' Skips raising when CRM_PopulateGridPartneriCompleted has no subscribers.
            If (Not (Me.CRM_PopulateGridPartneriCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' The event is raised through the synchronization context captured when the Async
                ' call started.
                RaiseEvent CRM_PopulateGridPartneriCompleted(Me, New CRM_PopulateGridPartneriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub CRM_PopulateGridPartneriAsync(ByVal FirmaID As String, ByVal Jezik As String)
            ' Overload without userState.
            Me.CRM_PopulateGridPartneriAsync(FirmaID, Jezik, Nothing)
        End Sub

        Public Overloads Sub CRM_PopulateGridPartneriAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal userState As Object)
            ' Creates the partner-grid delegates only on first use.
            If (Me.onBeginCRM_PopulateGridPartneriDelegate Is Nothing) Then
                Me.onBeginCRM_PopulateGridPartneriDelegate = AddressOf Me.OnBeginCRM_PopulateGridPartneri
            End If
            If (Me.onEndCRM_PopulateGridPartneriDelegate Is Nothing) Then
                Me.onEndCRM_PopulateGridPartneriDelegate = AddressOf Me.OnEndCRM_PopulateGridPartneri
            End If
            If (Me.onCRM_PopulateGridPartneriCompletedDelegate Is Nothing) Then
                Me.onCRM_PopulateGridPartneriCompletedDelegate = AddressOf Me.OnCRM_PopulateGridPartneriCompleted
            End If
            ' Array order {FirmaID, Jezik} matches the indexes in OnBeginCRM_PopulateGridPartneri.
            MyBase.InvokeAsync(Me.onBeginCRM_PopulateGridPartneriDelegate, New Object() {FirmaID, Jezik}, Me.onEndCRM_PopulateGridPartneriDelegate, Me.onCRM_PopulateGridPartneriCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' Blocking call for the journal DataSet of one PartnerID under FirmaID, in language Jezik.
        ''' </summary>
        Public Function CRM_PopulateGridJournal(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_PopulateGridJournal
            Return MyBase.Channel.CRM_PopulateGridJournal(FirmaID, PartnerID, Jezik)
        End Function

        ''' <summary>
        ''' Advanced Begin form; complete it with EndCRM_PopulateGridJournal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_PopulateGridJournal(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_PopulateGridJournal
            Return MyBase.Channel.BeginCRM_PopulateGridJournal(FirmaID, PartnerID, Jezik, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the journal DataSet for a finished call, or throws its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_PopulateGridJournal(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_PopulateGridJournal
            Return MyBase.Channel.EndCRM_PopulateGridJournal(result)
        End Function

        ''' <summary>
        ''' Three String values, read in the order FirmaID, PartnerID, Jezik.
        ''' </summary>
        Private Function OnBeginCRM_PopulateGridJournal(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim PartnerID As String = CType(inValues(1), String)
            Dim Jezik As String = CType(inValues(2), String)
            Return Me.BeginCRM_PopulateGridJournal(FirmaID, PartnerID, Jezik, callback, asyncState)
        End Function

        Private Function OnEndCRM_PopulateGridJournal(ByVal result As System.IAsyncResult) As Object()
            ' The DataSet becomes Results(0) of the completed args.
            Dim CRM_PopulateGridJournalResult As System.Data.DataSet = Me.EndCRM_PopulateGridJournal(result)
            Return New Object() {CRM_PopulateGridJournalResult}
        End Function

        Private Sub OnCRM_PopulateGridJournalCompleted(ByVal state As Object)
            ' No args are built and nothing is raised without a subscriber.
            If (Not (Me.CRM_PopulateGridJournalCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Handlers should test Error first, because Results is Nothing after a failure.
                RaiseEvent CRM_PopulateGridJournalCompleted(Me, New CRM_PopulateGridJournalCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub CRM_PopulateGridJournalAsync(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String)
            ' Forwards with Nothing as userState.
            Me.CRM_PopulateGridJournalAsync(FirmaID, PartnerID, Jezik, Nothing)
        End Sub

        Public Overloads Sub CRM_PopulateGridJournalAsync(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal userState As Object)
            ' Creates the journal delegates once per client instance.
            If (Me.onBeginCRM_PopulateGridJournalDelegate Is Nothing) Then
                Me.onBeginCRM_PopulateGridJournalDelegate = AddressOf Me.OnBeginCRM_PopulateGridJournal
            End If
            If (Me.onEndCRM_PopulateGridJournalDelegate Is Nothing) Then
                Me.onEndCRM_PopulateGridJournalDelegate = AddressOf Me.OnEndCRM_PopulateGridJournal
            End If
            If (Me.onCRM_PopulateGridJournalCompletedDelegate Is Nothing) Then
                Me.onCRM_PopulateGridJournalCompletedDelegate = AddressOf Me.OnCRM_PopulateGridJournalCompleted
            End If
            ' The three-element order here is what OnBeginCRM_PopulateGridJournal reads; changing
            ' one without the other swaps PartnerID and Jezik silently, since both are Strings and
            ' no cast fails.
            MyBase.InvokeAsync(Me.onBeginCRM_PopulateGridJournalDelegate, New Object() {FirmaID, PartnerID, Jezik}, Me.onEndCRM_PopulateGridJournalDelegate, Me.onCRM_PopulateGridJournalCompletedDelegate, userState)
        End Sub


        ''' <summary>
        ''' Blocking contacts query; the Short Slobodni goes to the service unchanged alongside
        ''' FirmaID, PartnerID and Jezik.
        ''' </summary>
        Public Function CRM_PopulateGridKontakti(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal Slobodni As Short) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRM_PopulateGridKontakti
            Return MyBase.Channel.CRM_PopulateGridKontakti(FirmaID, PartnerID, Jezik, Slobodni)
        End Function

        ''' <summary>
        ''' Advanced Begin form of the contacts query; pair it with EndCRM_PopulateGridKontakti.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginCRM_PopulateGridKontakti(ByVal FirmaID As String, ByVal PartnerID As String, ByVal Jezik As String, ByVal Slobodni As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_PopulateGridKontakti
            Return MyBase.Channel.BeginCRM_PopulateGridKontakti(FirmaID, PartnerID, Jezik, Slobodni, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the contacts DataSet for a finished call or throws the error it ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndCRM_PopulateGridKontakti(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRM_PopulateGridKontakti
            Return MyBase.Channel.EndCRM_PopulateGridKontakti(result)
        End Function

        ''' <summary>
        ''' Reads FirmaID, PartnerID, Jezik and Slobodni by position from the packed array.
        ''' </summary>
        Private Function OnBeginCRM_PopulateGridKontakti(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As IAsyncResult
            Dim FirmaID As String = CType(inValues(0), String)
            Dim PartnerID As String = CType(inValues(1), String)
            Dim Jezik As String = CType(inValues(2), String)
            ' CType from Object to Short also converts a boxed wider integer, so a boxed Integer 5
            ' becomes 5, but a value outside -32768 to 32767 throws OverflowException.
            Dim Slobodni As Short = CType(inValues(3), Short)
            Return Me.BeginCRM_PopulateGridKontakti(FirmaID, PartnerID, Jezik, Slobodni, callback, asyncState)
        End Function

        Private Function OnEndCRM_PopulateGridKontakti(ByVal result As System.IAsyncResult) As Object()
            ' The DataSet is wrapped as the single element of Results.
            Dim CRM_PopulateGridKontaktiResult As System.Data.DataSet = Me.EndCRM_PopulateGridKontakti(result)
            Return New Object() {CRM_PopulateGridKontaktiResult}
        End Function

        Private Sub OnCRM_PopulateGridKontaktiCompleted(ByVal state As Object)
            ' The result is discarded when CRM_PopulateGridKontaktiCompleted has no handlers.
            If (Not (Me.CRM_PopulateGridKontaktiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Passes userState back so each reply can be matched to the request that started
                ' it.
                RaiseEvent CRM_PopulateGridKontaktiCompleted(Me, New CRM_PopulateGridKontaktiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

    End Class

End Namespace
