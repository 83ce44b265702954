' Partial WCF client proxy for the ICloudGK service, giving each operation up to three call
' styles: a blocking method on MyBase.Channel, a Begin/End pair that forwards to the channel's
' asynchronous pattern, and an event-based Async method built on ClientBase.InvokeAsync. In the
' event-based path, the Async method packs its arguments into an object array. InvokeAsync hands
' that array to a private OnBegin adapter, which unpacks it and calls Begin. When the call
' completes, an OnEnd adapter calls End and packs any ByRef message plus the return value into a
' results array. An OnCompleted adapter then wraps those results in typed event arguments and
' raises the matching Completed event. Each operation caches its three adapter delegates in
' fields, so they are created only on the first Async call for that client instance.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Event-based entry for DospPotDok. The four arguments are stored in an object array in
        ''' the fixed order FirmaID, Partner, NaDan, sMesage, and the OnBegin adapter reads them
        ''' back by those same positions. The userState object is handed back unchanged in the
        ''' completed event arguments, which lets a caller tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub DospPotDokAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal sMesage As String, ByVal userState As Object)
            ' Each adapter delegate is created only when its field is still Nothing, so the first
            ' Async call builds it and later calls on the same client reuse it.
            If (Me.onBeginDospPotDokDelegate Is Nothing) Then
                Me.onBeginDospPotDokDelegate = AddressOf Me.OnBeginDospPotDok
            End If
            If (Me.onEndDospPotDokDelegate Is Nothing) Then
                Me.onEndDospPotDokDelegate = AddressOf Me.OnEndDospPotDok
            End If
            If (Me.onDospPotDokCompletedDelegate Is Nothing) Then
                Me.onDospPotDokCompletedDelegate = AddressOf Me.OnDospPotDokCompleted
            End If
            ' InvokeAsync returns at once. It runs the begin delegate with the packed values, runs
            ' the end delegate when the reply arrives, and posts the completed delegate through
            ' the synchronization context captured at this call. In a UI application, that means
            ' the completed delegate runs on the calling thread.
            MyBase.InvokeAsync(Me.onBeginDospPotDokDelegate, New Object() {FirmaID, Partner, NaDan, sMesage}, Me.onEndDospPotDokDelegate, Me.onDospPotDokCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the service reply. sMesage is sent to the service and
        ''' overwritten with the value the service returns, alongside the DataSet. Communication
        ''' failures and service faults surface here as exceptions.
        ''' </summary>
        Public Function DospPotDok_MultiPartner(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.DospPotDok_MultiPartner
            Return MyBase.Channel.DospPotDok_MultiPartner(FirmaID, ObrJed, NaDan, sMesage)
        End Function
        
        ''' <summary>
        ''' The Begin/End pair is hidden from IntelliSense by default. Begin still takes sMesage
        ''' ByRef, but only its incoming value matters there, because the updated message can only
        ''' be read through the End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDospPotDok_MultiPartner(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginDospPotDok_MultiPartner
            Return MyBase.Channel.BeginDospPotDok_MultiPartner(FirmaID, ObrJed, NaDan, sMesage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called with the IAsyncResult returned by the matching Begin call. It blocks if
        ''' the reply has not arrived yet, and it fills sMesage from the reply before returning the
        ''' DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDospPotDok_MultiPartner(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndDospPotDok_MultiPartner
            Return MyBase.Channel.EndDospPotDok_MultiPartner(sMesage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built by DospPotDok_MultiPartnerAsync. The indices must match that
        ''' array's order; if the order changes, values are assigned to the wrong parameters or
        ''' CType throws when converting them.
        ''' </summary>
        Private Function OnBeginDospPotDok_MultiPartner(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ObrJed As String = CType(inValues(1),String)
            ' CType unboxes the Date placed at index 2; a Nothing there would become the default
            ' Date rather than raising an error.
            Dim NaDan As Date = CType(inValues(2),Date)
            ' sMesage is a local copy, so anything Begin writes to it through ByRef does not flow
            ' back into inValues.
            Dim sMesage As String = CType(inValues(3),String)
            Return Me.BeginDospPotDok_MultiPartner(FirmaID, ObrJed, NaDan, sMesage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs after the operation completes, and converts the typed End call into the object
        ''' array that InvokeAsync stores as Results.
        ''' </summary>
        Private Function OnEndDospPotDok_MultiPartner(ByVal result As System.IAsyncResult) As Object()
            ' This only gives the ByRef variable a starting value (Nothing for String); End
            ' replaces it with the message from the reply.
            Dim sMesage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndDospPotDok_MultiPartner(sMesage, result)
            ' The message is stored before the DataSet. For example, if End sets sMesage to "x"
            ' and returns ds, Results is {"x", ds}, and the event arguments receive that array
            ' with the message at index 0 and the DataSet at index 1.
            Return New Object() {sMesage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback. The state argument is the InvokeAsyncCompletedEventArgs that
        ''' InvokeAsync built. If the End call throws, the exception arrives here in e.Error instead
        ''' of being thrown on this thread.
        ''' </summary>
        Private Sub OnDospPotDok_MultiPartnerCompleted(ByVal state As Object)
            ' DospPotDok_MultiPartnerCompletedEvent is the hidden backing field of the event. When
            ' it is Nothing, no handler is attached, so no event arguments are built and the
            ' result is simply dropped.
            If (Not (Me.DospPotDok_MultiPartnerCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied unchanged, so handlers should check
                ' Error before reading results from the typed arguments.
                RaiseEvent DospPotDok_MultiPartnerCompleted(Me, New DospPotDok_MultiPartnerCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; handlers then cannot tell
        ''' concurrent calls of this overload apart.
        ''' </summary>
        Public Sub DospPotDok_MultiPartnerAsync(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByVal sMesage As String)
            Me.DospPotDok_MultiPartnerAsync(FirmaID, ObrJed, NaDan, sMesage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as DospPotDokAsync, but it carries ObrJed in the second slot instead of
        ''' Partner and is bound to the MultiPartner adapters and event.
        ''' </summary>
        Public Sub DospPotDok_MultiPartnerAsync(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByVal sMesage As String, ByVal userState As Object)
            If (Me.onBeginDospPotDok_MultiPartnerDelegate Is Nothing) Then
                Me.onBeginDospPotDok_MultiPartnerDelegate = AddressOf Me.OnBeginDospPotDok_MultiPartner
            End If
            If (Me.onEndDospPotDok_MultiPartnerDelegate Is Nothing) Then
                Me.onEndDospPotDok_MultiPartnerDelegate = AddressOf Me.OnEndDospPotDok_MultiPartner
            End If
            If (Me.onDospPotDok_MultiPartnerCompletedDelegate Is Nothing) Then
                Me.onDospPotDok_MultiPartnerCompletedDelegate = AddressOf Me.OnDospPotDok_MultiPartnerCompleted
            End If
            ' The array order FirmaID, ObrJed, NaDan, sMesage is the contract that
            ' OnBeginDospPotDok_MultiPartner reads back by index.
            MyBase.InvokeAsync(Me.onBeginDospPotDok_MultiPartnerDelegate, New Object() {FirmaID, ObrJed, NaDan, sMesage}, Me.onEndDospPotDok_MultiPartnerDelegate, Me.onDospPotDok_MultiPartnerCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only firmaID and returns the DataSet from the service reply.
        ''' </summary>
        Public Function PopulateGRIDSSInventuraIzPomDok(ByVal firmaID As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGRIDSSInventuraIzPomDok
            Return MyBase.Channel.PopulateGRIDSSInventuraIzPomDok(firmaID)
        End Function
        
        ''' <summary>
        ''' Starts the call on the channel. The callback is invoked when the reply is ready, and
        ''' asyncState is exposed on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGRIDSSInventuraIzPomDok(ByVal firmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGRIDSSInventuraIzPomDok
            Return MyBase.Channel.BeginPopulateGRIDSSInventuraIzPomDok(firmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginPopulateGRIDSSInventuraIzPomDok and returns its
        ''' DataSet, or throws the failure recorded for that call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGRIDSSInventuraIzPomDok(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGRIDSSInventuraIzPomDok
            Return MyBase.Channel.EndPopulateGRIDSSInventuraIzPomDok(result)
        End Function
        
        ''' <summary>
        ''' Reads the single packed argument from index 0 of the one-element array built by the
        ''' Async overload.
        ''' </summary>
        Private Function OnBeginPopulateGRIDSSInventuraIzPomDok(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Return Me.BeginPopulateGRIDSSInventuraIzPomDok(firmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' There are no ByRef parameters here, so Results holds only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndPopulateGRIDSSInventuraIzPomDok(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGRIDSSInventuraIzPomDok(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other completion callbacks: the typed event is raised only when a
        ''' handler is attached, and errors are passed through in e.Error.
        ''' </summary>
        Private Sub OnPopulateGRIDSSInventuraIzPomDokCompleted(ByVal state As Object)
            If (Not (Me.PopulateGRIDSSInventuraIzPomDokCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGRIDSSInventuraIzPomDokCompleted(Me, New PopulateGRIDSSInventuraIzPomDokCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the full overload.
        ''' </summary>
        Public Sub PopulateGRIDSSInventuraIzPomDokAsync(ByVal firmaID As String)
            Me.PopulateGRIDSSInventuraIzPomDokAsync(firmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs firmaID as the only element of the array and lazily binds this operation's three
        ''' adapter delegates before starting the call.
        ''' </summary>
        Public Sub PopulateGRIDSSInventuraIzPomDokAsync(ByVal firmaID As String, ByVal userState As Object)
            If (Me.onBeginPopulateGRIDSSInventuraIzPomDokDelegate Is Nothing) Then
                Me.onBeginPopulateGRIDSSInventuraIzPomDokDelegate = AddressOf Me.OnBeginPopulateGRIDSSInventuraIzPomDok
            End If
            If (Me.onEndPopulateGRIDSSInventuraIzPomDokDelegate Is Nothing) Then
                Me.onEndPopulateGRIDSSInventuraIzPomDokDelegate = AddressOf Me.OnEndPopulateGRIDSSInventuraIzPomDok
            End If
            If (Me.onPopulateGRIDSSInventuraIzPomDokCompletedDelegate Is Nothing) Then
                Me.onPopulateGRIDSSInventuraIzPomDokCompletedDelegate = AddressOf Me.OnPopulateGRIDSSInventuraIzPomDokCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGRIDSSInventuraIzPomDokDelegate, New Object() {firmaID}, Me.onEndPopulateGRIDSSInventuraIzPomDokDelegate, Me.onPopulateGRIDSSInventuraIzPomDokCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID and two integer IDs and returns the service's String
        ''' reply.
        ''' </summary>
        Public Function SSInventuraIzPomDok(ByVal FirmaID As String, ByVal ZagID_POM As Integer, ByVal ZagID_INV As Integer) As String Implements LineWin.CloudGK.ICloudGK.SSInventuraIzPomDok
            Return MyBase.Channel.SSInventuraIzPomDok(FirmaID, ZagID_POM, ZagID_INV)
        End Function
        
        ''' <summary>
        ''' Begin half of SSInventuraIzPomDok. Call EndSSInventuraIzPomDok with the returned
        ''' IAsyncResult to get the String reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSSInventuraIzPomDok(ByVal FirmaID As String, ByVal ZagID_POM As Integer, ByVal ZagID_INV As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSSInventuraIzPomDok
            Return MyBase.Channel.BeginSSInventuraIzPomDok(FirmaID, ZagID_POM, ZagID_INV, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSSInventuraIzPomDok(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndSSInventuraIzPomDok
            Return MyBase.Channel.EndSSInventuraIzPomDok(result)
        End Function
        
        ''' <summary>
        ''' The Integer values come back from positions 1 and 2 in the order ZagID_POM, ZagID_INV.
        ''' Swapping them in the Async array would silently send the IDs in the wrong roles, because
        ''' both have the same type.
        ''' </summary>
        Private Function OnBeginSSInventuraIzPomDok(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID_POM As Integer = CType(inValues(1),Integer)
            Dim ZagID_INV As Integer = CType(inValues(2),Integer)
            Return Me.BeginSSInventuraIzPomDok(FirmaID, ZagID_POM, ZagID_INV, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes the only element of Results.
        ''' </summary>
        Private Function OnEndSSInventuraIzPomDok(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSSInventuraIzPomDok(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the InvokeAsync result in SSInventuraIzPomDokCompletedEventArgs, but only if a
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OnSSInventuraIzPomDokCompleted(ByVal state As Object)
            If (Not (Me.SSInventuraIzPomDokCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SSInventuraIzPomDokCompleted(Me, New SSInventuraIzPomDokCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the four-argument overload.
        ''' </summary>
        Public Sub SSInventuraIzPomDokAsync(ByVal FirmaID As String, ByVal ZagID_POM As Integer, ByVal ZagID_INV As Integer)
            Me.SSInventuraIzPomDokAsync(FirmaID, ZagID_POM, ZagID_INV, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes the two Integer IDs into the object array; OnBeginSSInventuraIzPomDok converts
        ''' them back with CType.
        ''' </summary>
        Public Sub SSInventuraIzPomDokAsync(ByVal FirmaID As String, ByVal ZagID_POM As Integer, ByVal ZagID_INV As Integer, ByVal userState As Object)
            If (Me.onBeginSSInventuraIzPomDokDelegate Is Nothing) Then
                Me.onBeginSSInventuraIzPomDokDelegate = AddressOf Me.OnBeginSSInventuraIzPomDok
            End If
            If (Me.onEndSSInventuraIzPomDokDelegate Is Nothing) Then
                Me.onEndSSInventuraIzPomDokDelegate = AddressOf Me.OnEndSSInventuraIzPomDok
            End If
            If (Me.onSSInventuraIzPomDokCompletedDelegate Is Nothing) Then
                Me.onSSInventuraIzPomDokCompletedDelegate = AddressOf Me.OnSSInventuraIzPomDokCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSSInventuraIzPomDokDelegate, New Object() {FirmaID, ZagID_POM, ZagID_INV}, Me.onEndSSInventuraIzPomDokDelegate, Me.onSSInventuraIzPomDokCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same shape as DospPotDok_MultiPartner, but keyed by Partner.
        ''' sMesage goes to the service and is replaced by the returned message.
        ''' </summary>
        Public Function DospPotDok_NeHronoloski(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.DospPotDok_NeHronoloski
            Return MyBase.Channel.DospPotDok_NeHronoloski(FirmaID, Partner, NaDan, sMesage)
        End Function
        
        ''' <summary>
        ''' Only the incoming value of the ByRef sMesage is used here; the returned message has to
        ''' be read through EndDospPotDok_NeHronoloski.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDospPotDok_NeHronoloski(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginDospPotDok_NeHronoloski
            Return MyBase.Channel.BeginDospPotDok_NeHronoloski(FirmaID, Partner, NaDan, sMesage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMesage comes first in the parameter list, before result. It is filled from the reply
        ''' when this returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDospPotDok_NeHronoloski(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndDospPotDok_NeHronoloski
            Return MyBase.Channel.EndDospPotDok_NeHronoloski(sMesage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, Partner, NaDan and sMesage by the positions used in
        ''' DospPotDok_NeHronoloskiAsync.
        ''' </summary>
        Private Function OnBeginDospPotDok_NeHronoloski(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim NaDan As Date = CType(inValues(2),Date)
            Dim sMesage As String = CType(inValues(3),String)
            Return Me.BeginDospPotDok_NeHronoloski(FirmaID, Partner, NaDan, sMesage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gathers the ByRef message and the DataSet so that both survive the untyped InvokeAsync
        ''' path.
        ''' </summary>
        Private Function OnEndDospPotDok_NeHronoloski(ByVal result As System.IAsyncResult) As Object()
            ' The starting value is overwritten by End, so it only matters if End throws, and in
            ' that case this array is never returned.
            Dim sMesage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndDospPotDok_NeHronoloski(sMesage, result)
            Return New Object() {sMesage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises DospPotDok_NeHronoloskiCompleted with the {sMesage, DataSet} results array, and
        ''' does nothing when no handler is attached.
        ''' </summary>
        Private Sub OnDospPotDok_NeHronoloskiCompleted(ByVal state As Object)
            If (Not (Me.DospPotDok_NeHronoloskiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent DospPotDok_NeHronoloskiCompleted(Me, New DospPotDok_NeHronoloskiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it passes Nothing so that every call goes through one
        ''' implementation.
        ''' </summary>
        Public Sub DospPotDok_NeHronoloskiAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal sMesage As String)
            Me.DospPotDok_NeHronoloskiAsync(FirmaID, Partner, NaDan, sMesage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMesage is passed ByVal here because the event-based path only sends it; the updated
        ''' message comes back through the completed event's results.
        ''' </summary>
        Public Sub DospPotDok_NeHronoloskiAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal sMesage As String, ByVal userState As Object)
            If (Me.onBeginDospPotDok_NeHronoloskiDelegate Is Nothing) Then
                Me.onBeginDospPotDok_NeHronoloskiDelegate = AddressOf Me.OnBeginDospPotDok_NeHronoloski
            End If
            If (Me.onEndDospPotDok_NeHronoloskiDelegate Is Nothing) Then
                Me.onEndDospPotDok_NeHronoloskiDelegate = AddressOf Me.OnEndDospPotDok_NeHronoloski
            End If
            If (Me.onDospPotDok_NeHronoloskiCompletedDelegate Is Nothing) Then
                Me.onDospPotDok_NeHronoloskiCompletedDelegate = AddressOf Me.OnDospPotDok_NeHronoloskiCompleted
            End If
            ' The adapter delegates bound here are the NeHronoloski ones, so the reply raises
            ' DospPotDok_NeHronoloskiCompleted rather than any other operation's event.
            MyBase.InvokeAsync(Me.onBeginDospPotDok_NeHronoloskiDelegate, New Object() {FirmaID, Partner, NaDan, sMesage}, Me.onEndDospPotDok_NeHronoloskiDelegate, Me.onDospPotDok_NeHronoloskiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call combining the ObrJed argument with the NeHronoloski variant. It returns a
        ''' DataSet and refreshes sMesage from the reply.
        ''' </summary>
        Public Function DospPotDok_MultiPartner_NeHronoloski(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.DospPotDok_MultiPartner_NeHronoloski
            Return MyBase.Channel.DospPotDok_MultiPartner_NeHronoloski(FirmaID, ObrJed, NaDan, sMesage)
        End Function
        
        ''' <summary>
        ''' Hidden Begin half. The asyncState passed here is what the callback later sees on
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDospPotDok_MultiPartner_NeHronoloski(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginDospPotDok_MultiPartner_NeHronoloski
            Return MyBase.Channel.BeginDospPotDok_MultiPartner_NeHronoloski(FirmaID, ObrJed, NaDan, sMesage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginDospPotDok_MultiPartner_NeHronoloski. Passing an IAsyncResult from a
        ''' different Begin method is not valid for this channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDospPotDok_MultiPartner_NeHronoloski(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndDospPotDok_MultiPartner_NeHronoloski
            Return MyBase.Channel.EndDospPotDok_MultiPartner_NeHronoloski(sMesage, result)
        End Function
        
        ''' <summary>
        ''' Index order FirmaID, ObrJed, NaDan, sMesage mirrors the array built in
        ''' DospPotDok_MultiPartner_NeHronoloskiAsync.
        ''' </summary>
        Private Function OnBeginDospPotDok_MultiPartner_NeHronoloski(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ObrJed As String = CType(inValues(1),String)
            Dim NaDan As Date = CType(inValues(2),Date)
            Dim sMesage As String = CType(inValues(3),String)
            Return Me.BeginDospPotDok_MultiPartner_NeHronoloski(FirmaID, ObrJed, NaDan, sMesage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces {sMesage, retVal}. For example, a reply carrying message "m" and DataSet d
        ''' gives Results(0) = "m" and Results(1) = d.
        ''' </summary>
        Private Function OnEndDospPotDok_MultiPartner_NeHronoloski(ByVal result As System.IAsyncResult) As Object()
            Dim sMesage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndDospPotDok_MultiPartner_NeHronoloski(sMesage, result)
            Return New Object() {sMesage, retVal}
        End Function
        
        ''' <summary>
        ''' Converts the generic InvokeAsync completion into the typed
        ''' DospPotDok_MultiPartner_NeHronoloskiCompleted event for subscribed handlers.
        ''' </summary>
        Private Sub OnDospPotDok_MultiPartner_NeHronoloskiCompleted(ByVal state As Object)
            If (Not (Me.DospPotDok_MultiPartner_NeHronoloskiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent DospPotDok_MultiPartner_NeHronoloskiCompleted(Me, New DospPotDok_MultiPartner_NeHronoloskiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Sub DospPotDok_MultiPartner_NeHronoloskiAsync(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByVal sMesage As String)
            Me.DospPotDok_MultiPartner_NeHronoloskiAsync(FirmaID, ObrJed, NaDan, sMesage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three adapter delegates for this operation on first use, then starts the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Sub DospPotDok_MultiPartner_NeHronoloskiAsync(ByVal FirmaID As String, ByVal ObrJed As String, ByVal NaDan As Date, ByVal sMesage As String, ByVal userState As Object)
            If (Me.onBeginDospPotDok_MultiPartner_NeHronoloskiDelegate Is Nothing) Then
                Me.onBeginDospPotDok_MultiPartner_NeHronoloskiDelegate = AddressOf Me.OnBeginDospPotDok_MultiPartner_NeHronoloski
            End If
            If (Me.onEndDospPotDok_MultiPartner_NeHronoloskiDelegate Is Nothing) Then
                Me.onEndDospPotDok_MultiPartner_NeHronoloskiDelegate = AddressOf Me.OnEndDospPotDok_MultiPartner_NeHronoloski
            End If
            If (Me.onDospPotDok_MultiPartner_NeHronoloskiCompletedDelegate Is Nothing) Then
                Me.onDospPotDok_MultiPartner_NeHronoloskiCompletedDelegate = AddressOf Me.OnDospPotDok_MultiPartner_NeHronoloskiCompleted
            End If
            ' If the argument order in this array changes,
            ' OnBeginDospPotDok_MultiPartner_NeHronoloski must change in step, because it reads
            ' the values by index.
            MyBase.InvokeAsync(Me.onBeginDospPotDok_MultiPartner_NeHronoloskiDelegate, New Object() {FirmaID, ObrJed, NaDan, sMesage}, Me.onEndDospPotDok_MultiPartner_NeHronoloskiDelegate, Me.onDospPotDok_MultiPartner_NeHronoloskiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, GKM_ID and the two Decimal amounts Duguje and
        ''' Potrazuje, and returns the service's String reply.
        ''' </summary>
        Public Function GKM_ZamjeniStrane(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Duguje As Decimal, ByVal Potrazuje As Decimal) As String Implements LineWin.CloudGK.ICloudGK.GKM_ZamjeniStrane
            Return MyBase.Channel.GKM_ZamjeniStrane(FirmaID, GKM_ID, Duguje, Potrazuje)
        End Function
        
        ''' <summary>
        ''' Begin half of GKM_ZamjeniStrane. Duguje and Potrazuje are passed ByVal, so nothing is
        ''' written back through them.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKM_ZamjeniStrane(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Duguje As Decimal, ByVal Potrazuje As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKM_ZamjeniStrane
            Return MyBase.Channel.BeginGKM_ZamjeniStrane(FirmaID, GKM_ID, Duguje, Potrazuje, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKM_ZamjeniStrane(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKM_ZamjeniStrane
            Return MyBase.Channel.EndGKM_ZamjeniStrane(result)
        End Function
        
        ''' <summary>
        ''' The two Decimal values are read from positions 2 and 3 in the order Duguje, Potrazuje.
        ''' Both have the same type, so a swapped order in the Async array would not fail the cast;
        ''' it would send the amounts reversed.
        ''' </summary>
        Private Function OnBeginGKM_ZamjeniStrane(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GKM_ID As Integer = CType(inValues(1),Integer)
            ' CType unboxes the Decimal that GKM_ZamjeniStraneAsync boxed, keeping its full
            ' decimal precision.
            Dim Duguje As Decimal = CType(inValues(2),Decimal)
            Dim Potrazuje As Decimal = CType(inValues(3),Decimal)
            Return Me.BeginGKM_ZamjeniStrane(FirmaID, GKM_ID, Duguje, Potrazuje, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes Results(0).
        ''' </summary>
        Private Function OnEndGKM_ZamjeniStrane(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGKM_ZamjeniStrane(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GKM_ZamjeniStraneCompleted only when a handler is attached, passing through any
        ''' error or cancellation flag.
        ''' </summary>
        Private Sub OnGKM_ZamjeniStraneCompleted(ByVal state As Object)
            If (Not (Me.GKM_ZamjeniStraneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKM_ZamjeniStraneCompleted(Me, New GKM_ZamjeniStraneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the five-argument overload.
        ''' </summary>
        Public Sub GKM_ZamjeniStraneAsync(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Duguje As Decimal, ByVal Potrazuje As Decimal)
            Me.GKM_ZamjeniStraneAsync(FirmaID, GKM_ID, Duguje, Potrazuje, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, GKM_ID, Duguje and Potrazuje in that order before starting the call.
        ''' </summary>
        Public Sub GKM_ZamjeniStraneAsync(ByVal FirmaID As String, ByVal GKM_ID As Integer, ByVal Duguje As Decimal, ByVal Potrazuje As Decimal, ByVal userState As Object)
            If (Me.onBeginGKM_ZamjeniStraneDelegate Is Nothing) Then
                Me.onBeginGKM_ZamjeniStraneDelegate = AddressOf Me.OnBeginGKM_ZamjeniStrane
            End If
            If (Me.onEndGKM_ZamjeniStraneDelegate Is Nothing) Then
                Me.onEndGKM_ZamjeniStraneDelegate = AddressOf Me.OnEndGKM_ZamjeniStrane
            End If
            If (Me.onGKM_ZamjeniStraneCompletedDelegate Is Nothing) Then
                Me.onGKM_ZamjeniStraneCompletedDelegate = AddressOf Me.OnGKM_ZamjeniStraneCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKM_ZamjeniStraneDelegate, New Object() {FirmaID, GKM_ID, Duguje, Potrazuje}, Me.onEndGKM_ZamjeniStraneDelegate, Me.onGKM_ZamjeniStraneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, an integer ID and the Napomena text, and returns the
        ''' service's String reply.
        ''' </summary>
        Public Function Kompenzacija_Napomena(ByVal FirmaID As String, ByVal ID As Integer, ByVal Napomena As String) As String Implements LineWin.CloudGK.ICloudGK.Kompenzacija_Napomena
            Return MyBase.Channel.Kompenzacija_Napomena(FirmaID, ID, Napomena)
        End Function
        
        ''' <summary>
        ''' Begin half of Kompenzacija_Napomena; EndKompenzacija_Napomena returns its String reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacija_Napomena(ByVal FirmaID As String, ByVal ID As Integer, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacija_Napomena
            Return MyBase.Channel.BeginKompenzacija_Napomena(FirmaID, ID, Napomena, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacija_Napomena(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndKompenzacija_Napomena
            Return MyBase.Channel.EndKompenzacija_Napomena(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, ID and Napomena back from indices 0 to 2 of the array built by
        ''' Kompenzacija_NapomenaAsync.
        ''' </summary>
        Private Function OnBeginKompenzacija_Napomena(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim Napomena As String = CType(inValues(2),String)
            Return Me.BeginKompenzacija_Napomena(FirmaID, ID, Napomena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' There are no ByRef parameters, so the String reply is the only element of Results.
        ''' </summary>
        Private Function OnEndKompenzacija_Napomena(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKompenzacija_Napomena(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the completion in Kompenzacija_NapomenaCompletedEventArgs and raises the event
        ''' only when it has subscribers.
        ''' </summary>
        Private Sub OnKompenzacija_NapomenaCompleted(ByVal state As Object)
            If (Not (Me.Kompenzacija_NapomenaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kompenzacija_NapomenaCompleted(Me, New Kompenzacija_NapomenaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Sub Kompenzacija_NapomenaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Napomena As String)
            Me.Kompenzacija_NapomenaAsync(FirmaID, ID, Napomena, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds this operation's three adapter delegates on first use, then packs the three
        ''' arguments and starts the call.
        ''' </summary>
        Public Sub Kompenzacija_NapomenaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Napomena As String, ByVal userState As Object)
            If (Me.onBeginKompenzacija_NapomenaDelegate Is Nothing) Then
                Me.onBeginKompenzacija_NapomenaDelegate = AddressOf Me.OnBeginKompenzacija_Napomena
            End If
            If (Me.onEndKompenzacija_NapomenaDelegate Is Nothing) Then
                Me.onEndKompenzacija_NapomenaDelegate = AddressOf Me.OnEndKompenzacija_Napomena
            End If
            If (Me.onKompenzacija_NapomenaCompletedDelegate Is Nothing) Then
                Me.onKompenzacija_NapomenaCompletedDelegate = AddressOf Me.OnKompenzacija_NapomenaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKompenzacija_NapomenaDelegate, New Object() {FirmaID, ID, Napomena}, Me.onEndKompenzacija_NapomenaDelegate, Me.onKompenzacija_NapomenaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking FirmaID and an integer Godina. It returns a DataSet and replaces
        ''' sMessage with the message from the reply.
        ''' </summary>
        Public Function ProvjereKnjizenja_RM_GK2(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.ProvjereKnjizenja_RM_GK2
            Return MyBase.Channel.ProvjereKnjizenja_RM_GK2(FirmaID, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Hidden Begin half. The incoming sMessage is sent with the request, and the returned
        ''' message is available only from EndProvjereKnjizenja_RM_GK2.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjereKnjizenja_RM_GK2(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginProvjereKnjizenja_RM_GK2
            Return MyBase.Channel.BeginProvjereKnjizenja_RM_GK2(FirmaID, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginProvjereKnjizenja_RM_GK2, writing the reply's message
        ''' into sMessage before returning the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProvjereKnjizenja_RM_GK2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndProvjereKnjizenja_RM_GK2
            Return MyBase.Channel.EndProvjereKnjizenja_RM_GK2(sMessage, result)
        End Function
        
    End Class
    
End Namespace
