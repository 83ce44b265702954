' Wraps remote service operations in a service-model client, mostly in three forms: a blocking
' call that forwards to MyBase.Channel, a Begin/End pair that forwards to the channel's
' IAsyncResult pattern, and an event-based ...Async method whose outcome arrives through a
' ...Completed event. The event-based path gives ClientBase.InvokeAsync three delegates, which are
' created on first use and cached in per-operation fields. The OnBegin method unpacks a positional
' Object array into typed arguments and calls Begin. The OnEnd method calls End and packs the
' outputs into an Object array, and the On...Completed method turns the outcome into event
' arguments. The array order written by each ...Async method must match the order its OnBegin
' method reads.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.ServiceModel.Channels

Namespace CloudAlati

    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati

        ''' <summary>
        ''' Completion callback that CRM_BrisiTaskAsync hands to InvokeAsync. The state is the base
        ''' class's InvokeAsyncCompletedEventArgs boxed as Object, so it is cast back first. The
        ''' operation yields no data, so only Error, Cancelled and UserState are forwarded, in a
        ''' plain AsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnCRM_BrisiTaskCompleted(ByVal state As Object)
            ' CRM_BrisiTaskCompletedEvent is the backing field VB generates for the
            ' CRM_BrisiTaskCompleted event. It is Nothing while no handler is attached, and in
            ' that case the cast and the argument allocation are skipped entirely.
            If (Not (Me.CRM_BrisiTaskCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_BrisiTaskCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes a Nothing userState. Handlers therefore cannot tell overlapping calls of this
        ''' operation apart by e.UserState; use the other overload for that.
        ''' </summary>
        Public Overloads Sub CRM_BrisiTaskAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.CRM_BrisiTaskAsync(FirmaID, ID, CType(Nothing,Object))
        End Sub

        ''' <summary>
        ''' Each of the three delegate fields is filled independently the first time it is found
        ''' Nothing. Later calls on the same client instance reuse the cached delegates instead of
        ''' allocating new ones.
        ''' </summary>
        Public Overloads Sub CRM_BrisiTaskAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCRM_BrisiTaskDelegate Is Nothing) Then
                Me.onBeginCRM_BrisiTaskDelegate = AddressOf Me.OnBeginCRM_BrisiTask
            End If
            If (Me.onEndCRM_BrisiTaskDelegate Is Nothing) Then
                Me.onEndCRM_BrisiTaskDelegate = AddressOf Me.OnEndCRM_BrisiTask
            End If
            If (Me.onCRM_BrisiTaskCompletedDelegate Is Nothing) Then
                Me.onCRM_BrisiTaskCompletedDelegate = AddressOf Me.OnCRM_BrisiTaskCompleted
            End If
            ' Arguments travel as a positional array, with FirmaID at index 0 and ID at index 1.
            ' InvokeAsync captures the caller's synchronization context and posts the completed
            ' delegate back to it, so the event is raised there, for example on the UI thread that
            ' started the call.
            MyBase.InvokeAsync(Me.onBeginCRM_BrisiTaskDelegate, New Object() {FirmaID, ID}, Me.onEndCRM_BrisiTaskDelegate, Me.onCRM_BrisiTaskCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call that returns the service's Integer result directly. Communication errors
        ''' and service faults surface as exceptions thrown from this call.
        ''' </summary>
        Public Function CRM_Vrste_Snimi(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal TipID As Integer, ByVal Naziv As String, ByVal Naziv2 As String) As Integer Implements LineWin.CloudAlati.ICloudAlati.CRM_Vrste_Snimi
            Return MyBase.Channel.CRM_Vrste_Snimi(FirmaID, VrstaID, TipID, Naziv, Naziv2)
        End Function

        ''' <summary>
        ''' Hidden from default IntelliSense by the Advanced state. Each call must later be paired
        ''' with exactly one EndCRM_Vrste_Snimi on the returned IAsyncResult, which is the only way
        ''' to obtain the Integer result or the fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCRM_Vrste_Snimi(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal TipID As Integer, ByVal Naziv As String, ByVal Naziv2 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_Vrste_Snimi
            Return MyBase.Channel.BeginCRM_Vrste_Snimi(FirmaID, VrstaID, TipID, Naziv, Naziv2, callback, asyncState)
        End Function

        ''' <summary>
        ''' Blocks if the operation has not yet finished. Any fault from the service is thrown here
        ''' rather than from the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCRM_Vrste_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudAlati.ICloudAlati.EndCRM_Vrste_Snimi
            Return MyBase.Channel.EndCRM_Vrste_Snimi(result)
        End Function

        ''' <summary>
        ''' Begin delegate for InvokeAsync. inValues is the array built in CRM_Vrste_SnimiAsync, so
        ''' indices 0 to 4 map to FirmaID, VrstaID, TipID, Naziv and Naziv2. Reordering either side
        ''' without the other sends values to the wrong parameters or fails the casts.
        ''' </summary>
        Private Function OnBeginCRM_Vrste_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VrstaID As Integer = CType(inValues(1),Integer)
            Dim TipID As Integer = CType(inValues(2),Integer)
            Dim Naziv As String = CType(inValues(3),String)
            Dim Naziv2 As String = CType(inValues(4),String)
            Return Me.BeginCRM_Vrste_Snimi(FirmaID, VrstaID, TipID, Naziv, Naziv2, callback, asyncState)
        End Function

        ''' <summary>
        ''' End delegate that wraps the Integer result as the single element of the results array. A
        ''' service result of 7, for example, becomes {7}, and OnCRM_Vrste_SnimiCompleted passes
        ''' that array on as e.Results.
        ''' </summary>
        Private Function OnEndCRM_Vrste_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' If End throws, InvokeAsync records the exception, and handlers see it as e.Error. It
            ' is not thrown to whoever called CRM_Vrste_SnimiAsync.
            Dim retVal As Integer = Me.EndCRM_Vrste_Snimi(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Unlike the operations that return nothing, this passes e.Results into
        ''' CRM_Vrste_SnimiCompletedEventArgs. That is how the Integer packed by
        ''' OnEndCRM_Vrste_Snimi reaches the event handler.
        ''' </summary>
        Private Sub OnCRM_Vrste_SnimiCompleted(ByVal state As Object)
            If (Not (Me.CRM_Vrste_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_Vrste_SnimiCompleted(Me, New CRM_Vrste_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards with a Nothing userState, so all completions of this overload carry the same
        ''' e.UserState.
        ''' </summary>
        Public Overloads Sub CRM_Vrste_SnimiAsync(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal TipID As Integer, ByVal Naziv As String, ByVal Naziv2 As String)
            Me.CRM_Vrste_SnimiAsync(FirmaID, VrstaID, TipID, Naziv, Naziv2, CType(Nothing,Object))
        End Sub

        ''' <summary>
        ''' Returns as soon as the call is started. The Integer result and any error are available
        ''' only inside the CRM_Vrste_SnimiCompleted handler.
        ''' </summary>
        Public Overloads Sub CRM_Vrste_SnimiAsync(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal TipID As Integer, ByVal Naziv As String, ByVal Naziv2 As String, ByVal userState As Object)
            If (Me.onBeginCRM_Vrste_SnimiDelegate Is Nothing) Then
                Me.onBeginCRM_Vrste_SnimiDelegate = AddressOf Me.OnBeginCRM_Vrste_Snimi
            End If
            If (Me.onEndCRM_Vrste_SnimiDelegate Is Nothing) Then
                Me.onEndCRM_Vrste_SnimiDelegate = AddressOf Me.OnEndCRM_Vrste_Snimi
            End If
            If (Me.onCRM_Vrste_SnimiCompletedDelegate Is Nothing) Then
                Me.onCRM_Vrste_SnimiCompletedDelegate = AddressOf Me.OnCRM_Vrste_SnimiCompleted
            End If
            ' The five arguments are boxed in exactly the order OnBeginCRM_Vrste_Snimi unpacks
            ' them: index 0 FirmaID, 1 VrstaID, 2 TipID, 3 Naziv and 4 Naziv2.
            MyBase.InvokeAsync(Me.onBeginCRM_Vrste_SnimiDelegate, New Object() {FirmaID, VrstaID, TipID, Naziv, Naziv2}, Me.onEndCRM_Vrste_SnimiDelegate, Me.onCRM_Vrste_SnimiCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call with no return value. Success is signalled only by returning without an
        ''' exception.
        ''' </summary>
        Public Sub CRM_Vrste_Brisi(ByVal FirmaID As String, ByVal VrstaID As Integer) Implements LineWin.CloudAlati.ICloudAlati.CRM_Vrste_Brisi
            MyBase.Channel.CRM_Vrste_Brisi(FirmaID, VrstaID)
        End Sub

        ''' <summary>
        ''' Pair with EndCRM_Vrste_Brisi on the returned IAsyncResult. A fault from the service only
        ''' appears when End is called.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCRM_Vrste_Brisi(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_Vrste_Brisi
            Return MyBase.Channel.BeginCRM_Vrste_Brisi(FirmaID, VrstaID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndCRM_Vrste_Brisi(ByVal result As System.IAsyncResult) Implements LineWin.CloudAlati.ICloudAlati.EndCRM_Vrste_Brisi
            MyBase.Channel.EndCRM_Vrste_Brisi(result)
        End Sub

        ''' <summary>
        ''' Reads index 0 as FirmaID and index 1 as VrstaID, matching the two-element array built in
        ''' CRM_Vrste_BrisiAsync.
        ''' </summary>
        Private Function OnBeginCRM_Vrste_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VrstaID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCRM_Vrste_Brisi(FirmaID, VrstaID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Calling End is still required, because that is where a service fault is raised and then
        ''' captured as e.Error. Nothing is returned because there are no outputs, and
        ''' OnCRM_Vrste_BrisiCompleted never reads e.Results.
        ''' </summary>
        Private Function OnEndCRM_Vrste_Brisi(ByVal result As System.IAsyncResult) As Object()
            Me.EndCRM_Vrste_Brisi(result)
            Return Nothing
        End Function

        ''' <summary>
        ''' Raises CRM_Vrste_BrisiCompleted with only error, cancellation and user state, because
        ''' this operation has no results to deliver.
        ''' </summary>
        Private Sub OnCRM_Vrste_BrisiCompleted(ByVal state As Object)
            If (Not (Me.CRM_Vrste_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_Vrste_BrisiCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub CRM_Vrste_BrisiAsync(ByVal FirmaID As String, ByVal VrstaID As Integer)
            Me.CRM_Vrste_BrisiAsync(FirmaID, VrstaID, CType(Nothing,Object))
        End Sub

        ''' <summary>
        ''' Same lazy delegate caching as the other ...Async methods. Only the first call on a
        ''' client instance creates the three delegates.
        ''' </summary>
        Public Overloads Sub CRM_Vrste_BrisiAsync(ByVal FirmaID As String, ByVal VrstaID As Integer, ByVal userState As Object)
            If (Me.onBeginCRM_Vrste_BrisiDelegate Is Nothing) Then
                Me.onBeginCRM_Vrste_BrisiDelegate = AddressOf Me.OnBeginCRM_Vrste_Brisi
            End If
            If (Me.onEndCRM_Vrste_BrisiDelegate Is Nothing) Then
                Me.onEndCRM_Vrste_BrisiDelegate = AddressOf Me.OnEndCRM_Vrste_Brisi
            End If
            If (Me.onCRM_Vrste_BrisiCompletedDelegate Is Nothing) Then
                Me.onCRM_Vrste_BrisiCompletedDelegate = AddressOf Me.OnCRM_Vrste_BrisiCompleted
            End If
            ' The array holds FirmaID at index 0 and VrstaID at index 1, the order
            ' OnBeginCRM_Vrste_Brisi expects.
            MyBase.InvokeAsync(Me.onBeginCRM_Vrste_BrisiDelegate, New Object() {FirmaID, VrstaID}, Me.onEndCRM_Vrste_BrisiDelegate, Me.onCRM_Vrste_BrisiCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage is ByRef. After the call returns, the caller's variable holds the message the
        ''' service sent back, alongside the Boolean result.
        ''' </summary>
        Public Function Virmani_KreiranjeIzVolontera(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.CloudAlati.ICloudAlati.Virmani_KreiranjeIzVolontera
            Return MyBase.Channel.Virmani_KreiranjeIzVolontera(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, sMessage)
        End Function

        ''' <summary>
        ''' sMessage is ByRef here too, but in this pattern it only carries the input value. The
        ''' returned message is read back through EndVirmani_KreiranjeIzVolontera.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_KreiranjeIzVolontera(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_KreiranjeIzVolontera
            Return MyBase.Channel.BeginVirmani_KreiranjeIzVolontera(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Takes sMessage before the IAsyncResult, the reverse of the trailing order in the Begin
        ''' method. The output message is written into sMessage here, and the Boolean is the return
        ''' value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_KreiranjeIzVolontera(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_KreiranjeIzVolontera
            Return MyBase.Channel.EndVirmani_KreiranjeIzVolontera(sMessage, result)
        End Function

        ''' <summary>
        ''' Unpacks the eleven values in the order Virmani_KreiranjeIzVolonteraAsync boxed them.
        ''' iZbirno at index 2 was boxed as Short and is cast back to Short, the three Dates sit at
        ''' 4 to 6, the two Booleans at 8 and 9, and sMessage at 10.
        ''' </summary>
        Private Function OnBeginVirmani_KreiranjeIzVolontera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zaZagID As Integer = CType(inValues(1),Integer)
            Dim iZbirno As Short = CType(inValues(2),Short)
            Dim sMjesto As String = CType(inValues(3),String)
            Dim Datum As Date = CType(inValues(4),Date)
            Dim poreskiOdDatum As Date = CType(inValues(5),Date)
            Dim poreskiDoDatum As Date = CType(inValues(6),Date)
            Dim PozivNaBroj As String = CType(inValues(7),String)
            Dim bSaBrisanjemPrethodnih As Boolean = CType(inValues(8),Boolean)
            Dim ZdrZbirno As Boolean = CType(inValues(9),Boolean)
            ' sMessage is a local copy passed ByRef to Begin, so anything Begin writes into it is
            ' discarded. The message the service returns is collected only in
            ' OnEndVirmani_KreiranjeIzVolontera.
            Dim sMessage As String = CType(inValues(10),String)
            Return Me.BeginVirmani_KreiranjeIzVolontera(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, sMessage, callback, asyncState)
        End Function

        Private Function OnEndVirmani_KreiranjeIzVolontera(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing. It only initialises the
            ' variable that End fills through its ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndVirmani_KreiranjeIzVolontera(sMessage, result)
            ' The output message goes at index 0 and the Boolean at index 1. A False result with
            ' message m, for example, yields {m, False}.
            ' Virmani_KreiranjeIzVolonteraCompletedEventArgs receives this array, so its reads
            ' must follow the same order.
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Passes the two-element results array straight into the event arguments. A failed or
        ''' cancelled call still raises the event, with e.Error or e.Cancelled set.
        ''' </summary>
        Private Sub OnVirmani_KreiranjeIzVolonteraCompleted(ByVal state As Object)
            If (Not (Me.Virmani_KreiranjeIzVolonteraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_KreiranjeIzVolonteraCompleted(Me, New Virmani_KreiranjeIzVolonteraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' In the event-based form sMessage is ByVal and is sent to the service as input only. The
        ''' returned message comes back through the completed event.
        ''' </summary>
        Public Overloads Sub Virmani_KreiranjeIzVolonteraAsync(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal sMessage As String)
            Me.Virmani_KreiranjeIzVolonteraAsync(FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, sMessage, CType(Nothing,Object))
        End Sub

        ''' <summary>
        ''' The eleven-element array below must keep the positions
        ''' OnBeginVirmani_KreiranjeIzVolontera reads, with sMessage last at index 10.
        ''' </summary>
        Public Overloads Sub Virmani_KreiranjeIzVolonteraAsync(ByVal FirmaID As String, ByVal zaZagID As Integer, ByVal iZbirno As Short, ByVal sMjesto As String, ByVal Datum As Date, ByVal poreskiOdDatum As Date, ByVal poreskiDoDatum As Date, ByVal PozivNaBroj As String, ByVal bSaBrisanjemPrethodnih As Boolean, ByVal ZdrZbirno As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_KreiranjeIzVolonteraDelegate Is Nothing) Then
                Me.onBeginVirmani_KreiranjeIzVolonteraDelegate = AddressOf Me.OnBeginVirmani_KreiranjeIzVolontera
            End If
            If (Me.onEndVirmani_KreiranjeIzVolonteraDelegate Is Nothing) Then
                Me.onEndVirmani_KreiranjeIzVolonteraDelegate = AddressOf Me.OnEndVirmani_KreiranjeIzVolontera
            End If
            If (Me.onVirmani_KreiranjeIzVolonteraCompletedDelegate Is Nothing) Then
                Me.onVirmani_KreiranjeIzVolonteraCompletedDelegate = AddressOf Me.OnVirmani_KreiranjeIzVolonteraCompleted
            End If
            ' InvokeAsync runs the cached begin and end delegates and then posts the completion.
            ' The Boolean and the message come back together in e.Results.
            MyBase.InvokeAsync(Me.onBeginVirmani_KreiranjeIzVolonteraDelegate, New Object() {FirmaID, zaZagID, iZbirno, sMjesto, Datum, poreskiOdDatum, poreskiDoDatum, PozivNaBroj, bSaBrisanjemPrethodnih, ZdrZbirno, sMessage}, Me.onEndVirmani_KreiranjeIzVolonteraDelegate, Me.onVirmani_KreiranjeIzVolonteraCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call with no return value. Errors surface only as exceptions.
        ''' </summary>
        Public Sub CRM_Kontakti_ZaduziRazduzi(ByVal FirmaID As String, ByVal Partner As String, ByVal Centrala As String) Implements LineWin.CloudAlati.ICloudAlati.CRM_Kontakti_ZaduziRazduzi
            MyBase.Channel.CRM_Kontakti_ZaduziRazduzi(FirmaID, Partner, Centrala)
        End Sub

        ''' <summary>
        ''' Pair each call with EndCRM_Kontakti_ZaduziRazduzi on the returned IAsyncResult, which is
        ''' where a service fault is thrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCRM_Kontakti_ZaduziRazduzi(ByVal FirmaID As String, ByVal Partner As String, ByVal Centrala As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRM_Kontakti_ZaduziRazduzi
            Return MyBase.Channel.BeginCRM_Kontakti_ZaduziRazduzi(FirmaID, Partner, Centrala, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndCRM_Kontakti_ZaduziRazduzi(ByVal result As System.IAsyncResult) Implements LineWin.CloudAlati.ICloudAlati.EndCRM_Kontakti_ZaduziRazduzi
            MyBase.Channel.EndCRM_Kontakti_ZaduziRazduzi(result)
        End Sub

        ''' <summary>
        ''' Reads the three strings by position: FirmaID at index 0, Partner at 1 and Centrala at 2,
        ''' as built in CRM_Kontakti_ZaduziRazduziAsync.
        ''' </summary>
        Private Function OnBeginCRM_Kontakti_ZaduziRazduzi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim Centrala As String = CType(inValues(2),String)
            Return Me.BeginCRM_Kontakti_ZaduziRazduzi(FirmaID, Partner, Centrala, callback, asyncState)
        End Function

        ''' <summary>
        ''' End is still called so that a fault becomes e.Error. Nothing is returned because the
        ''' operation has no outputs.
        ''' </summary>
        Private Function OnEndCRM_Kontakti_ZaduziRazduzi(ByVal result As System.IAsyncResult) As Object()
            Me.EndCRM_Kontakti_ZaduziRazduzi(result)
            Return Nothing
        End Function

        ''' <summary>
        ''' Raises CRM_Kontakti_ZaduziRazduziCompleted with a plain AsyncCompletedEventArgs, because
        ''' there is no result to carry.
        ''' </summary>
        Private Sub OnCRM_Kontakti_ZaduziRazduziCompleted(ByVal state As Object)
            If (Not (Me.CRM_Kontakti_ZaduziRazduziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CRM_Kontakti_ZaduziRazduziCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub CRM_Kontakti_ZaduziRazduziAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal Centrala As String)
            Me.CRM_Kontakti_ZaduziRazduziAsync(FirmaID, Partner, Centrala, CType(Nothing,Object))
        End Sub

        ''' <summary>
        ''' The array order {FirmaID, Partner, Centrala} must stay in step with
        ''' OnBeginCRM_Kontakti_ZaduziRazduzi.
        ''' </summary>
        Public Overloads Sub CRM_Kontakti_ZaduziRazduziAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal Centrala As String, ByVal userState As Object)
            If (Me.onBeginCRM_Kontakti_ZaduziRazduziDelegate Is Nothing) Then
                Me.onBeginCRM_Kontakti_ZaduziRazduziDelegate = AddressOf Me.OnBeginCRM_Kontakti_ZaduziRazduzi
            End If
            If (Me.onEndCRM_Kontakti_ZaduziRazduziDelegate Is Nothing) Then
                Me.onEndCRM_Kontakti_ZaduziRazduziDelegate = AddressOf Me.OnEndCRM_Kontakti_ZaduziRazduzi
            End If
            If (Me.onCRM_Kontakti_ZaduziRazduziCompletedDelegate Is Nothing) Then
                Me.onCRM_Kontakti_ZaduziRazduziCompletedDelegate = AddressOf Me.OnCRM_Kontakti_ZaduziRazduziCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCRM_Kontakti_ZaduziRazduziDelegate, New Object() {FirmaID, Partner, Centrala}, Me.onEndCRM_Kontakti_ZaduziRazduziDelegate, Me.onCRM_Kontakti_ZaduziRazduziCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Returns a DataSet built from the service response and sets sMessage from the service's
        ''' output. Callers of this blocking form get both through the return value and the ByRef
        ''' argument.
        ''' </summary>
        Public Function CRMBA_PopulateGRID(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizUsers As String, ByVal Jezik As String, ByVal IncludeGK As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CRMBA_PopulateGRID
            Return MyBase.Channel.CRMBA_PopulateGRID(FirmaID, OdDat, DoDat, NizUsers, Jezik, IncludeGK, sMessage)
        End Function

        ''' <summary>
        ''' As with the other ByRef-message operations, sMessage only carries input on Begin. The
        ''' output is read through EndCRMBA_PopulateGRID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCRMBA_PopulateGRID(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizUsers As String, ByVal Jezik As String, ByVal IncludeGK As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCRMBA_PopulateGRID
            Return MyBase.Channel.BeginCRMBA_PopulateGRID(FirmaID, OdDat, DoDat, NizUsers, Jezik, IncludeGK, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' The output message is written into sMessage and the DataSet is returned. Service faults
        ''' are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCRMBA_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCRMBA_PopulateGRID
            Return MyBase.Channel.EndCRMBA_PopulateGRID(sMessage, result)
        End Function

        ''' <summary>
        ''' Unpacks the seven values in the order CRMBA_PopulateGRIDAsync boxed them. The dates at
        ''' indices 1 and 2 are passed on unchecked, so no ordering between OdDat and DoDat is
        ''' enforced on this side.
        ''' </summary>
        Private Function OnBeginCRMBA_PopulateGRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizUsers As String = CType(inValues(3),String)
            Dim Jezik As String = CType(inValues(4),String)
            ' IncludeGK was boxed as Short in the ...Async method and is cast back to the same
            ' type.
            Dim IncludeGK As Short = CType(inValues(5),Short)
            ' This local copy of sMessage is only input. Whatever Begin writes into it is dropped.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginCRMBA_PopulateGRID(FirmaID, OdDat, DoDat, NizUsers, Jezik, IncludeGK, sMessage, callback, asyncState)
        End Function

        Private Function OnEndCRMBA_PopulateGRID(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled by the ByRef parameter of EndCRMBA_PopulateGRID.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndCRMBA_PopulateGRID(sMessage, result)
            ' The message goes at index 0 and the DataSet at index 1, the same layout as the
            ' Virmani results. CRMBA_PopulateGRIDCompletedEventArgs receives this array in this
            ' order.
            Return New Object() {sMessage, retVal}
        End Function

        Private Sub OnCRMBA_PopulateGRIDCompleted(ByVal state As Object)
            If (Not (Me.CRMBA_PopulateGRIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' The results array is handed to CRMBA_PopulateGRIDCompletedEventArgs even when
                ' e.Error is set. On failure, OnEnd never produced a results array.
                RaiseEvent CRMBA_PopulateGRIDCompleted(Me, New CRMBA_PopulateGRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub CRMBA_PopulateGRIDAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizUsers As String, ByVal Jezik As String, ByVal IncludeGK As Short, ByVal sMessage As String)
            Me.CRMBA_PopulateGRIDAsync(FirmaID, OdDat, DoDat, NizUsers, Jezik, IncludeGK, sMessage, CType(Nothing,Object))
        End Sub

        ''' <summary>
        ''' sMessage is ByVal here and serves as input only. The returned message comes back in
        ''' e.Results.
        ''' </summary>
        Public Overloads Sub CRMBA_PopulateGRIDAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizUsers As String, ByVal Jezik As String, ByVal IncludeGK As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCRMBA_PopulateGRIDDelegate Is Nothing) Then
                Me.onBeginCRMBA_PopulateGRIDDelegate = AddressOf Me.OnBeginCRMBA_PopulateGRID
            End If
            If (Me.onEndCRMBA_PopulateGRIDDelegate Is Nothing) Then
                Me.onEndCRMBA_PopulateGRIDDelegate = AddressOf Me.OnEndCRMBA_PopulateGRID
            End If
            If (Me.onCRMBA_PopulateGRIDCompletedDelegate Is Nothing) Then
                Me.onCRMBA_PopulateGRIDCompletedDelegate = AddressOf Me.OnCRMBA_PopulateGRIDCompleted
            End If
            ' Seven boxed arguments in the order OnBeginCRMBA_PopulateGRID reads them: FirmaID,
            ' OdDat, DoDat, NizUsers, Jezik, IncludeGK and sMessage.
            MyBase.InvokeAsync(Me.onBeginCRMBA_PopulateGRIDDelegate, New Object() {FirmaID, OdDat, DoDat, NizUsers, Jezik, IncludeGK, sMessage}, Me.onEndCRMBA_PopulateGRIDDelegate, Me.onCRMBA_PopulateGRIDCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call with no output parameter, so the DataSet return value is the only result.
        ''' </summary>
        Public Function ROK_PopulateFAZ(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.ROK_PopulateFAZ
            Return MyBase.Channel.ROK_PopulateFAZ(FirmaID, Skladiste, Godina, Mjesec, Jezik)
        End Function

        ''' <summary>
        ''' Pair with EndROK_PopulateFAZ on the returned IAsyncResult to get the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginROK_PopulateFAZ(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginROK_PopulateFAZ
            Return MyBase.Channel.BeginROK_PopulateFAZ(FirmaID, Skladiste, Godina, Mjesec, Jezik, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndROK_PopulateFAZ(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndROK_PopulateFAZ
            Return MyBase.Channel.EndROK_PopulateFAZ(result)
        End Function

        ''' <summary>
        ''' Skladiste at index 1 is cast back to Short, and Godina and Mjesec at indices 2 and 3 to
        ''' Integer. No range check is made, so a Mjesec of 13 is sent to the service as is.
        ''' </summary>
        Private Function OnBeginROK_PopulateFAZ(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Godina As Integer = CType(inValues(2),Integer)
            Dim Mjesec As Integer = CType(inValues(3),Integer)
            Dim Jezik As String = CType(inValues(4),String)
            Return Me.BeginROK_PopulateFAZ(FirmaID, Skladiste, Godina, Mjesec, Jezik, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns a one-element array holding the DataSet, or Nothing as that element if the
        ''' service returned none.
        ''' </summary>
        Private Function OnEndROK_PopulateFAZ(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndROK_PopulateFAZ(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Wraps e.Results in ROK_PopulateFAZCompletedEventArgs, so the DataSet from
        ''' OnEndROK_PopulateFAZ reaches the handler.
        ''' </summary>
        Private Sub OnROK_PopulateFAZCompleted(ByVal state As Object)
            If (Not (Me.ROK_PopulateFAZCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent ROK_PopulateFAZCompleted(Me, New ROK_PopulateFAZCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        Public Overloads Sub ROK_PopulateFAZAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Jezik As String)
            Me.ROK_PopulateFAZAsync(FirmaID, Skladiste, Godina, Mjesec, Jezik, CType(Nothing,Object))
        End Sub

        ''' <summary>
        ''' The delegates are cached per client instance, like those of the other operations.
        ''' </summary>
        Public Overloads Sub ROK_PopulateFAZAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginROK_PopulateFAZDelegate Is Nothing) Then
                Me.onBeginROK_PopulateFAZDelegate = AddressOf Me.OnBeginROK_PopulateFAZ
            End If
            If (Me.onEndROK_PopulateFAZDelegate Is Nothing) Then
                Me.onEndROK_PopulateFAZDelegate = AddressOf Me.OnEndROK_PopulateFAZ
            End If
            If (Me.onROK_PopulateFAZCompletedDelegate Is Nothing) Then
                Me.onROK_PopulateFAZCompletedDelegate = AddressOf Me.OnROK_PopulateFAZCompleted
            End If
            ' The five arguments are boxed with Skladiste kept as Short, matching the cast in
            ' OnBeginROK_PopulateFAZ.
            MyBase.InvokeAsync(Me.onBeginROK_PopulateFAZDelegate, New Object() {FirmaID, Skladiste, Godina, Mjesec, Jezik}, Me.onEndROK_PopulateFAZDelegate, Me.onROK_PopulateFAZCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call that returns the DataSet for the given FAZID. Faults are thrown to the
        ''' caller.
        ''' </summary>
        Public Function ROK_PopulateSTA(ByVal FirmaID As String, ByVal FAZID As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.ROK_PopulateSTA
            Return MyBase.Channel.ROK_PopulateSTA(FirmaID, FAZID)
        End Function

        ''' <summary>
        ''' Pair with EndROK_PopulateSTA on the returned IAsyncResult to get the DataSet or the
        ''' fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginROK_PopulateSTA(ByVal FirmaID As String, ByVal FAZID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginROK_PopulateSTA
            Return MyBase.Channel.BeginROK_PopulateSTA(FirmaID, FAZID, callback, asyncState)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndROK_PopulateSTA(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndROK_PopulateSTA
            Return MyBase.Channel.EndROK_PopulateSTA(result)
        End Function

        ''' <summary>
        ''' Begin delegate for the event-based form. It expects a two-element array with FirmaID at
        ''' index 0 and FAZID at index 1.
        ''' </summary>
        Private Function OnBeginROK_PopulateSTA(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FAZID As Integer = CType(inValues(1),Integer)
            Return Me.BeginROK_PopulateSTA(FirmaID, FAZID, callback, asyncState)
        End Function

    End Class
End Namespace
