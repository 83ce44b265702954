' Forwards a set of report calls of a WCF service contract through the channel held by ClientBase.
' Each call comes in three shapes: a blocking call, a Begin/End pair, and an event-based Async
' call. For the event-based shape, each Async method packs its arguments into an Object array and
' hands InvokeAsync three lazily cached delegates. The OnBegin delegate unpacks that array by
' index and calls Begin. The OnEnd delegate calls End and packs the out values, followed by the
' return value, into a new array. The OnCompleted delegate wraps that array in typed
' completed-event args, so the slot order written by each Async method must match the order its
' OnBegin reads.
Option Strict On
Option Explicit On


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Shorter overload that forwards to the full one with userState set to Nothing, so a
        ''' completion handler sees no UserState and cannot use it to tell overlapping calls apart.
        ''' </summary>
        Public Sub MjestoIsplate_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal isZbirno As Short, ByVal sMessage As String)
            Me.MjestoIsplate_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, isZbirno, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts MjestoIsplate_Izvjestaj through InvokeAsync with an eight-slot array in the order
        ''' FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, isZbirno, sMessage. isZbirno
        ''' goes in boxed as a Short, unlike the Boolean flag of the same name in
        ''' PMIP1024_Izvjestaj.
        ''' </summary>
        Public Sub MjestoIsplate_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal isZbirno As Short, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegate fields are created on the first Async call of this instance and
            ' reused afterwards. Each check is independent, so a field that is already set is left
            ' as it is.
            If (Me.onBeginMjestoIsplate_IzvjestajDelegate Is Nothing) Then
                Me.onBeginMjestoIsplate_IzvjestajDelegate = AddressOf Me.OnBeginMjestoIsplate_Izvjestaj
            End If
            If (Me.onEndMjestoIsplate_IzvjestajDelegate Is Nothing) Then
                Me.onEndMjestoIsplate_IzvjestajDelegate = AddressOf Me.OnEndMjestoIsplate_Izvjestaj
            End If
            If (Me.onMjestoIsplate_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onMjestoIsplate_IzvjestajCompletedDelegate = AddressOf Me.OnMjestoIsplate_IzvjestajCompleted
            End If
            ' InvokeAsync returns without waiting. The begin delegate gets the array as inValues,
            ' and the end delegate's returned array becomes the Results of the completion args.
            ' The completion delegate is posted through the synchronization context captured for
            ' this call, such as a UI thread.
            Me.InvokeAsync(Me.onBeginMjestoIsplate_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, isZbirno, sMessage}, Me.onEndMjestoIsplate_IzvjestajDelegate, Me.onMjestoIsplate_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: the calling thread waits for the reply. sMessage goes to the service and
        ''' afterwards holds whatever message the channel writes back, next to the returned DataSet.
        ''' </summary>
        Public Function Obustave_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByRef sMessage As String) As System.Data.DataSet Implements SolreRel.ISolreRel.Obustave_Izvjestaj
            ' MyBase.Channel is the contract proxy held by ClientBase; the arguments reach it
            ' unchanged.
            Return MyBase.Channel.Obustave_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking: callback runs when the reply arrives, and asyncState
        ''' is carried on the returned IAsyncResult. The Advanced attribute only hides this
        ''' Begin/End pair from IntelliSense by default; both stay public and callable.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObustave_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginObustave_Izvjestaj
            Return MyBase.Channel.BeginObustave_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginObustave_Izvjestaj and must be given that call's
        ''' IAsyncResult. It yields the DataSet, writes the reply's message into sMessage, and
        ''' raises any failure of the call here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObustave_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements SolreRel.ISolreRel.EndObustave_Izvjestaj
            Return MyBase.Channel.EndObustave_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks by position what Obustave_IzvjestajAsync packed: 0 FirmaID, 1 ZagID, 2 Mjesec, 3
        ''' Godina, 4 Entitet, 5 ObrJed_PraznoSvi, 6 sMessage. Adding or reordering a parameter
        ''' means changing the array and these reads together, or a value reaches the wrong
        ''' parameter or fails its conversion.
        ''' </summary>
        Private Function OnBeginObustave_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            Dim ObrJed_PraznoSvi As String = CType(inValues(5),String)
            ' sMessage is sent as input here. Anything the Begin call writes back into this local
            ' is dropped, and the reply's message is collected later by OnEndObustave_Izvjestaj.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginObustave_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when the reply is ready. The out local starts at the type default, Nothing for
        ''' String, and End overwrites it. The array {sMessage, retVal} fixes the layout the
        ''' completed args receive: Results(0) is the message and Results(1) the DataSet.
        ''' </summary>
        Private Function OnEndObustave_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndObustave_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnObustave_IzvjestajCompleted(ByVal state As Object)
            ' Does nothing when no handler is attached to Obustave_IzvjestajCompleted, so an
            ' unobserved call's error is dropped instead of surfacing anywhere.
            If (Not (Me.Obustave_IzvjestajCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that InvokeAsync built for this call.
                ' Results, Error, Cancelled and UserState are copied into the typed args
                ' unchanged, so a handler should look at Error before using the result.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Obustave_IzvjestajCompleted(Me, New LineWin.SolreRel.Obustave_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing to the full overload below.
        ''' </summary>
        Public Sub Obustave_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal sMessage As String)
            Me.Obustave_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry for Obustave_Izvjestaj: it returns at once and reports through
        ''' Obustave_IzvjestajCompleted. sMessage is ByVal here because it only travels as input in
        ''' slot 6; the service's reply message comes back as Results(0).
        ''' </summary>
        Public Sub Obustave_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal ObrJed_PraznoSvi As String, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are cached per instance on first use, as every Async method here does.
            If (Me.onBeginObustave_IzvjestajDelegate Is Nothing) Then
                Me.onBeginObustave_IzvjestajDelegate = AddressOf Me.OnBeginObustave_Izvjestaj
            End If
            If (Me.onEndObustave_IzvjestajDelegate Is Nothing) Then
                Me.onEndObustave_IzvjestajDelegate = AddressOf Me.OnEndObustave_Izvjestaj
            End If
            If (Me.onObustave_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onObustave_IzvjestajCompletedDelegate = AddressOf Me.OnObustave_IzvjestajCompleted
            End If
            ' Example: a call with FirmaID "A", ZagID 5 and Mjesec 3 yields inValues(0) = "A",
            ' inValues(1) = 5 and inValues(2) = 3 in OnBeginObustave_Izvjestaj. The array literal
            ' and the index reads must therefore list the parameters in one order.
            Me.InvokeAsync(Me.onBeginObustave_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, ObrJed_PraznoSvi, sMessage}, Me.onEndObustave_IzvjestajDelegate, Me.onObustave_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form of Dodaci_Izvjestaj. It takes the same leading five values as
        ''' Obustave_Izvjestaj but no ObrJed_PraznoSvi, so sMessage follows Entitet directly.
        ''' </summary>
        Public Function Dodaci_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String) As System.Data.DataSet Implements SolreRel.ISolreRel.Dodaci_Izvjestaj
            Return MyBase.Channel.Dodaci_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pair; pass the returned IAsyncResult to
        ''' EndDodaci_Izvjestaj to collect the DataSet and message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDodaci_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginDodaci_Izvjestaj
            Return MyBase.Channel.BeginDodaci_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginDodaci_Izvjestaj. Failures of the call surface
        ''' here, and the reply's message is written into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDodaci_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements SolreRel.ISolreRel.EndDodaci_Izvjestaj
            Return MyBase.Channel.EndDodaci_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six slots, read by position: 0 FirmaID through 4 Entitet, then sMessage at 5. That is
        ''' one slot earlier than in OnBeginObustave_Izvjestaj, because there is no
        ''' ObrJed_PraznoSvi.
        ''' </summary>
        Private Function OnBeginDodaci_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginDodaci_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same result layout as the other DataSet reports: Results(0) is the message and
        ''' Results(1) the DataSet.
        ''' </summary>
        Private Function OnEndDodaci_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndDodaci_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnDodaci_IzvjestajCompleted(ByVal state As Object)
            ' Raises Dodaci_IzvjestajCompleted only when a handler is attached; otherwise the
            ' finished call, including any error, is ignored.
            If (Not (Me.Dodaci_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Dodaci_IzvjestajCompleted(Me, New LineWin.SolreRel.Dodaci_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub Dodaci_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal sMessage As String)
            Me.Dodaci_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then hands InvokeAsync the six-slot array that
        ''' OnBeginDodaci_Izvjestaj reads by index.
        ''' </summary>
        Public Sub Dodaci_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginDodaci_IzvjestajDelegate Is Nothing) Then
                Me.onBeginDodaci_IzvjestajDelegate = AddressOf Me.OnBeginDodaci_Izvjestaj
            End If
            If (Me.onEndDodaci_IzvjestajDelegate Is Nothing) Then
                Me.onEndDodaci_IzvjestajDelegate = AddressOf Me.OnEndDodaci_Izvjestaj
            End If
            If (Me.onDodaci_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onDodaci_IzvjestajCompletedDelegate = AddressOf Me.OnDodaci_IzvjestajCompleted
            End If
            Me.InvokeAsync(Me.onBeginDodaci_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, sMessage}, Me.onEndDodaci_IzvjestajDelegate, Me.onDodaci_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other reports here, this one returns a Byte array rather than a DataSet; its
        ''' only inputs are FirmaID and sMessage.
        ''' </summary>
        Public Function Statistika_Kadrovska(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements SolreRel.ISolreRel.Statistika_Kadrovska
            Return MyBase.Channel.Statistika_Kadrovska(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half; the returned IAsyncResult must go to EndStatistika_Kadrovska.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_Kadrovska(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginStatistika_Kadrovska
            Return MyBase.Channel.BeginStatistika_Kadrovska(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the byte array and writes the reply's message into sMessage; failures of the call
        ''' surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_Kadrovska(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements SolreRel.ISolreRel.EndStatistika_Kadrovska
            Return MyBase.Channel.EndStatistika_Kadrovska(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Two slots: inValues(0) is FirmaID and inValues(1) is sMessage, matching the array
        ''' {FirmaID, sMessage} built by Statistika_KadrovskaAsync.
        ''' </summary>
        Private Function OnBeginStatistika_Kadrovska(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginStatistika_Kadrovska(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, retVal}, so in the completed args Results(0) is the message and
        ''' Results(1) is the Byte array rather than a DataSet.
        ''' </summary>
        Private Function OnEndStatistika_Kadrovska(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndStatistika_Kadrovska(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnStatistika_KadrovskaCompleted(ByVal state As Object)
            ' With no handler attached, the completion is dropped, errors included.
            If (Not (Me.Statistika_KadrovskaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_KadrovskaCompleted(Me, New LineWin.SolreRel.Statistika_KadrovskaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub Statistika_KadrovskaAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Statistika_KadrovskaAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching as the other Async methods; the two-slot array is the whole
        ''' input.
        ''' </summary>
        Public Sub Statistika_KadrovskaAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginStatistika_KadrovskaDelegate Is Nothing) Then
                Me.onBeginStatistika_KadrovskaDelegate = AddressOf Me.OnBeginStatistika_Kadrovska
            End If
            If (Me.onEndStatistika_KadrovskaDelegate Is Nothing) Then
                Me.onEndStatistika_KadrovskaDelegate = AddressOf Me.OnEndStatistika_Kadrovska
            End If
            If (Me.onStatistika_KadrovskaCompletedDelegate Is Nothing) Then
                Me.onStatistika_KadrovskaCompletedDelegate = AddressOf Me.OnStatistika_KadrovskaCompleted
            End If
            Me.InvokeAsync(Me.onBeginStatistika_KadrovskaDelegate, New Object() {FirmaID, sMessage}, Me.onEndStatistika_KadrovskaDelegate, Me.onStatistika_KadrovskaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' SYNOLIA1022_Izvjestaj and OLP1021_Izvjestaj take the same parameter list. JedanRadnik and
        ''' the two Integer bounds are passed to the service as given.
        ''' </summary>
        Public Function SYNOLIA1022_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String) As System.Data.DataSet Implements SolreRel.ISolreRel.SYNOLIA1022_Izvjestaj
            Return MyBase.Channel.SYNOLIA1022_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half; the IAsyncResult it returns is what EndSYNOLIA1022_Izvjestaj needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSYNOLIA1022_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginSYNOLIA1022_Izvjestaj
            Return MyBase.Channel.BeginSYNOLIA1022_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the DataSet, writes the reply's message into sMessage, and surfaces any failure
        ''' of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSYNOLIA1022_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements SolreRel.ISolreRel.EndSYNOLIA1022_Izvjestaj
            Return MyBase.Channel.EndSYNOLIA1022_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads five slots by position: 0 FirmaID, 1 GodinaMjesecOd, 2 GodinaMjesecDo, 3
        ''' JedanRadnik, 4 sMessage. This is the order SYNOLIA1022_IzvjestajAsync writes them in.
        ''' </summary>
        Private Function OnBeginSYNOLIA1022_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GodinaMjesecOd As Integer = CType(inValues(1),Integer)
            Dim GodinaMjesecDo As Integer = CType(inValues(2),Integer)
            Dim JedanRadnik As String = CType(inValues(3),String)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginSYNOLIA1022_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Once this array reaches the completed args, Results(0) is the message and Results(1) the
        ''' DataSet.
        ''' </summary>
        Private Function OnEndSYNOLIA1022_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndSYNOLIA1022_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnSYNOLIA1022_IzvjestajCompleted(ByVal state As Object)
            ' Completion is raised only when SYNOLIA1022_IzvjestajCompleted has a handler.
            If (Not (Me.SYNOLIA1022_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent SYNOLIA1022_IzvjestajCompleted(Me, New LineWin.SolreRel.SYNOLIA1022_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub SYNOLIA1022_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal sMessage As String)
            Me.SYNOLIA1022_IzvjestajAsync(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and starts the call with the five-slot array. Changing
        ''' the parameter list means updating the index reads in OnBeginSYNOLIA1022_Izvjestaj too.
        ''' </summary>
        Public Sub SYNOLIA1022_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSYNOLIA1022_IzvjestajDelegate Is Nothing) Then
                Me.onBeginSYNOLIA1022_IzvjestajDelegate = AddressOf Me.OnBeginSYNOLIA1022_Izvjestaj
            End If
            If (Me.onEndSYNOLIA1022_IzvjestajDelegate Is Nothing) Then
                Me.onEndSYNOLIA1022_IzvjestajDelegate = AddressOf Me.OnEndSYNOLIA1022_Izvjestaj
            End If
            If (Me.onSYNOLIA1022_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onSYNOLIA1022_IzvjestajCompletedDelegate = AddressOf Me.OnSYNOLIA1022_IzvjestajCompleted
            End If
            Me.InvokeAsync(Me.onBeginSYNOLIA1022_IzvjestajDelegate, New Object() {FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage}, Me.onEndSYNOLIA1022_IzvjestajDelegate, Me.onSYNOLIA1022_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form. GodinaMjesecOd, GodinaMjesecDo and JedanRadnik go to the channel in the
        ''' same positions as for SYNOLIA1022_Izvjestaj.
        ''' </summary>
        Public Function OLP1021_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String) As System.Data.DataSet Implements SolreRel.ISolreRel.OLP1021_Izvjestaj
            Return MyBase.Channel.OLP1021_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair; hand its IAsyncResult to EndOLP1021_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOLP1021_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginOLP1021_Izvjestaj
            Return MyBase.Channel.BeginOLP1021_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the DataSet and writes the reply's message into sMessage; a failed call surfaces
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOLP1021_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements SolreRel.ISolreRel.EndOLP1021_Izvjestaj
            Return MyBase.Channel.EndOLP1021_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index reads must mirror the array built in OLP1021_IzvjestajAsync: JedanRadnik at 3 and
        ''' sMessage at 4.
        ''' </summary>
        Private Function OnBeginOLP1021_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GodinaMjesecOd As Integer = CType(inValues(1),Integer)
            Dim GodinaMjesecDo As Integer = CType(inValues(2),Integer)
            Dim JedanRadnik As String = CType(inValues(3),String)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginOLP1021_Izvjestaj(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Out value first, return value last: Results(0) is sMessage and Results(1) the DataSet.
        ''' </summary>
        Private Function OnEndOLP1021_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndOLP1021_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnOLP1021_IzvjestajCompleted(ByVal state As Object)
            ' Skips building event args when no handler is attached.
            If (Not (Me.OLP1021_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent OLP1021_IzvjestajCompleted(Me, New LineWin.SolreRel.OLP1021_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Sub OLP1021_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal sMessage As String)
            Me.OLP1021_IzvjestajAsync(FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage, Nothing)
        End Sub
        
        Public Sub OLP1021_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal JedanRadnik As String, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are created once per instance and reused by later calls.
            If (Me.onBeginOLP1021_IzvjestajDelegate Is Nothing) Then
                Me.onBeginOLP1021_IzvjestajDelegate = AddressOf Me.OnBeginOLP1021_Izvjestaj
            End If
            If (Me.onEndOLP1021_IzvjestajDelegate Is Nothing) Then
                Me.onEndOLP1021_IzvjestajDelegate = AddressOf Me.OnEndOLP1021_Izvjestaj
            End If
            If (Me.onOLP1021_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onOLP1021_IzvjestajCompletedDelegate = AddressOf Me.OnOLP1021_IzvjestajCompleted
            End If
            ' The same five-slot layout as SYNOLIA1022_Izvjestaj. Keep it in step with
            ' OnBeginOLP1021_Izvjestaj.
            Me.InvokeAsync(Me.onBeginOLP1021_IzvjestajDelegate, New Object() {FirmaID, GodinaMjesecOd, GodinaMjesecDo, JedanRadnik, sMessage}, Me.onEndOLP1021_IzvjestajDelegate, Me.onOLP1021_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Besides the DataSet, the blocking form hands back two Decimal values, BrRad_Sati and
        ''' BrRad_God, and the message, all through ByRef parameters. Whatever the caller puts in
        ''' them is passed to the channel as well.
        ''' </summary>
        Public Function GodisnjiRekapitulacija_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef BrRad_Sati As Decimal, ByRef BrRad_God As Decimal, ByRef sMessage As String) As System.Data.DataSet Implements SolreRel.ISolreRel.GodisnjiRekapitulacija_Izvjestaj
            Return MyBase.Channel.GodisnjiRekapitulacija_Izvjestaj(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, BrRad_Sati, BrRad_God, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. BrRad_Sati, BrRad_God and sMessage are passed as inputs here, and their
        ''' returned values are read through EndGodisnjiRekapitulacija_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGodisnjiRekapitulacija_Izvjestaj(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByRef BrRad_Sati As Decimal, ByRef BrRad_God As Decimal, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginGodisnjiRekapitulacija_Izvjestaj
            Return MyBase.Channel.BeginGodisnjiRekapitulacija_Izvjestaj(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, BrRad_Sati, BrRad_God, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the three out values ahead of result, in the order BrRad_Sati, BrRad_God,
        ''' sMessage, and fills them from the reply; failures of the call surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGodisnjiRekapitulacija_Izvjestaj(ByRef BrRad_Sati As Decimal, ByRef BrRad_God As Decimal, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements SolreRel.ISolreRel.EndGodisnjiRekapitulacija_Izvjestaj
            Return MyBase.Channel.EndGodisnjiRekapitulacija_Izvjestaj(BrRad_Sati, BrRad_God, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads seven slots by position: 0 FirmaID, 1 Radnik, 2 and 3 the Integer bounds, 4
        ''' BrRad_Sati, 5 BrRad_God, 6 sMessage. This is the order
        ''' GodisnjiRekapitulacija_IzvjestajAsync writes them in.
        ''' </summary>
        Private Function OnBeginGodisnjiRekapitulacija_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Radnik sits at index 1, before the two Integer bounds. This differs from SYNOLIA1022 and
            ' OLP1021, where the worker string comes after them.
            Dim Radnik As String = CType(inValues(1),String)
            Dim GodinaMjesecOd As Integer = CType(inValues(2),Integer)
            Dim GodinaMjesecDo As Integer = CType(inValues(3),Integer)
            ' The two Decimal slots carry the caller's starting values. Any write-back the Begin
            ' call makes into these locals is dropped.
            Dim BrRad_Sati As Decimal = CType(inValues(4),Decimal)
            Dim BrRad_God As Decimal = CType(inValues(5),Decimal)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginGodisnjiRekapitulacija_Izvjestaj(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, BrRad_Sati, BrRad_God, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both Decimal locals start at 0 and sMessage at Nothing before End fills them.
        ''' </summary>
        Private Function OnEndGodisnjiRekapitulacija_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim BrRad_Sati As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim BrRad_God As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndGodisnjiRekapitulacija_Izvjestaj(BrRad_Sati, BrRad_God, sMessage, result)
            ' The order {BrRad_Sati, BrRad_God, sMessage, retVal} puts the two Decimals at
            ' Results(0) and Results(1), the message at Results(2) and the DataSet at Results(3).
            ' Reordering these elements changes which value each index holds.
            Return New Object() {BrRad_Sati, BrRad_God, sMessage, retVal}
        End Function
        
        Private Sub OnGodisnjiRekapitulacija_IzvjestajCompleted(ByVal state As Object)
            ' Raises GodisnjiRekapitulacija_IzvjestajCompleted only when a handler is attached.
            If (Not (Me.GodisnjiRekapitulacija_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent GodisnjiRekapitulacija_IzvjestajCompleted(Me, New LineWin.SolreRel.GodisnjiRekapitulacija_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing. BrRad_Sati and BrRad_God are ByVal here because they
        ''' only travel as inputs; their results come back in the completed args.
        ''' </summary>
        Public Sub GodisnjiRekapitulacija_IzvjestajAsync(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal BrRad_Sati As Decimal, ByVal BrRad_God As Decimal, ByVal sMessage As String)
            Me.GodisnjiRekapitulacija_IzvjestajAsync(FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, BrRad_Sati, BrRad_God, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the seven-slot array in the layout OnBeginGodisnjiRekapitulacija_Izvjestaj reads,
        ''' with Radnik second.
        ''' </summary>
        Public Sub GodisnjiRekapitulacija_IzvjestajAsync(ByVal FirmaID As String, ByVal Radnik As String, ByVal GodinaMjesecOd As Integer, ByVal GodinaMjesecDo As Integer, ByVal BrRad_Sati As Decimal, ByVal BrRad_God As Decimal, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGodisnjiRekapitulacija_IzvjestajDelegate Is Nothing) Then
                Me.onBeginGodisnjiRekapitulacija_IzvjestajDelegate = AddressOf Me.OnBeginGodisnjiRekapitulacija_Izvjestaj
            End If
            If (Me.onEndGodisnjiRekapitulacija_IzvjestajDelegate Is Nothing) Then
                Me.onEndGodisnjiRekapitulacija_IzvjestajDelegate = AddressOf Me.OnEndGodisnjiRekapitulacija_Izvjestaj
            End If
            If (Me.onGodisnjiRekapitulacija_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onGodisnjiRekapitulacija_IzvjestajCompletedDelegate = AddressOf Me.OnGodisnjiRekapitulacija_IzvjestajCompleted
            End If
            ' Example: passing 0 and 0 for BrRad_Sati and BrRad_God puts them in slots 4 and 5
            ' going out. The service's values then come back as Results(0) and Results(1) in the
            ' completed args.
            Me.InvokeAsync(Me.onBeginGodisnjiRekapitulacija_IzvjestajDelegate, New Object() {FirmaID, Radnik, GodinaMjesecOd, GodinaMjesecDo, BrRad_Sati, BrRad_God, sMessage}, Me.onEndGodisnjiRekapitulacija_IzvjestajDelegate, Me.onGodisnjiRekapitulacija_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form of PMIP1024_Izvjestaj. Its isZbirno is a Boolean, while
        ''' MjestoIsplate_IzvjestajAsync sends a Short under the same name, so the two flags do not
        ''' share a type.
        ''' </summary>
        Public Function PMIP1024_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOD As Integer, ByVal GodinaMjesecDO As Integer, ByVal Radnik As String, ByVal isZbirno As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements SolreRel.ISolreRel.PMIP1024_Izvjestaj
            Return MyBase.Channel.PMIP1024_Izvjestaj(FirmaID, GodinaMjesecOD, GodinaMjesecDO, Radnik, isZbirno, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts PMIP1024_Izvjestaj without blocking, passing sMessage ByRef to the channel.
        ''' Callback runs when the reply arrives, and asyncState rides on the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPMIP1024_Izvjestaj(ByVal FirmaID As String, ByVal GodinaMjesecOD As Integer, ByVal GodinaMjesecDO As Integer, ByVal Radnik As String, ByVal isZbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements SolreRel.ISolreRel.BeginPMIP1024_Izvjestaj
            Return MyBase.Channel.BeginPMIP1024_Izvjestaj(FirmaID, GodinaMjesecOD, GodinaMjesecDO, Radnik, isZbirno, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
