' A WCF client proxy for the ISolreRel service that exposes each operation in three ways: a
' blocking call, a Begin/End pair, and an event-based Async method. The blocking call and the
' Begin/End pair forward directly to the ClientBase channel. For the event path, XAsync packs its
' arguments into an object array, and ClientBase.InvokeAsync hands that array to OnBeginX, which
' unpacks it by index and calls BeginX. When the call finishes, OnEndX calls EndX and packs the
' message and result into another array, and OnXCompleted raises XCompleted with them. The array
' positions in each XAsync must match the indices its OnBeginX reads, because nothing checks them
' by name.
Option Strict On
Option Explicit On


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Finishes a call started with BeginPMIP1024_Izvjestaj on this client's channel and
        ''' returns the DataSet from that call. It also writes the reply message into sMessage
        ''' through ByRef. Under the Begin/End pattern, the result must be the IAsyncResult that the
        ''' matching Begin call returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPMIP1024_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPMIP1024_Izvjestaj
            Return MyBase.Channel.EndPMIP1024_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the six-item array built in PMIP1024_IzvjestajAsync. Index 0
        ''' is FirmaID, 1 and 2 are the two month bounds, 3 is Radnik, 4 is isZbirno and 5 is
        ''' sMessage. Both bounds are Integer, so swapping them in either place still compiles and
        ''' casts cleanly but sends the range reversed.
        ''' </summary>
        Private Function OnBeginPMIP1024_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim GodinaMjesecOD As Integer = CType(inValues(1),Integer)
            Dim GodinaMjesecDO As Integer = CType(inValues(2),Integer)
            Dim Radnik As String = CType(inValues(3),String)
            Dim isZbirno As Boolean = CType(inValues(4),Boolean)
            ' This local sMessage is passed ByRef to the Begin call and then goes out of scope, so
            ' anything written back to it is lost. On this path the reply message reaches the
            ' caller only through OnEndPMIP1024_Izvjestaj.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginPMIP1024_Izvjestaj(FirmaID, GodinaMjesecOD, GodinaMjesecDO, Radnik, isZbirno, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs when InvokeAsync sees the call complete. sMessage starts as the default for String,
        ''' which is Nothing, so it stays Nothing unless the End call assigns it. The returned array
        ''' puts sMessage at index 0 and the DataSet at index 1, and it becomes Results of the
        ''' completed args. An exception from the End call leaves this method, and InvokeAsync
        ''' reports it through Error instead.
        ''' </summary>
        Private Function OnEndPMIP1024_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndPMIP1024_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' PMIP1024_IzvjestajCompletedEvent is the backing field VB creates for the event. It is
        ''' Nothing while no handler is attached, so no typed args are built in that case. The cast
        ''' relies on InvokeAsync always passing its InvokeAsyncCompletedEventArgs as state.
        ''' Results, Error, Cancelled and UserState are copied as they are into the typed args.
        ''' </summary>
        Private Sub OnPMIP1024_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.PMIP1024_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent PMIP1024_IzvjestajCompleted(Me, New PMIP1024_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so every completion from this overload carries the same
        ''' UserState. Handlers cannot tell overlapping calls apart by it.
        ''' </summary>
        Public Overloads Sub PMIP1024_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOD As Integer, ByVal GodinaMjesecDO As Integer, ByVal Radnik As String, ByVal isZbirno As Boolean, ByVal sMessage As String)
            Me.PMIP1024_IzvjestajAsync(FirmaID, GodinaMjesecOD, GodinaMjesecDO, Radnik, isZbirno, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns without waiting, and the outcome arrives later through
        ''' PMIP1024_IzvjestajCompleted. The three delegates are created on the first call and kept
        ''' in fields, so later calls reuse the same instances. sMessage travels only as an input
        ''' here; the reply message comes back at Results index 0.
        ''' </summary>
        Public Overloads Sub PMIP1024_IzvjestajAsync(ByVal FirmaID As String, ByVal GodinaMjesecOD As Integer, ByVal GodinaMjesecDO As Integer, ByVal Radnik As String, ByVal isZbirno As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPMIP1024_IzvjestajDelegate Is Nothing) Then
                Me.onBeginPMIP1024_IzvjestajDelegate = AddressOf Me.OnBeginPMIP1024_Izvjestaj
            End If
            If (Me.onEndPMIP1024_IzvjestajDelegate Is Nothing) Then
                Me.onEndPMIP1024_IzvjestajDelegate = AddressOf Me.OnEndPMIP1024_Izvjestaj
            End If
            If (Me.onPMIP1024_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onPMIP1024_IzvjestajCompletedDelegate = AddressOf Me.OnPMIP1024_IzvjestajCompleted
            End If
            ' The order of this array is the contract with OnBeginPMIP1024_Izvjestaj. Inserting or
            ' moving an item here needs the same change to the indices read there.
            MyBase.InvokeAsync(Me.onBeginPMIP1024_IzvjestajDelegate, New Object() {FirmaID, GodinaMjesecOD, GodinaMjesecDO, Radnik, isZbirno, sMessage}, Me.onEndPMIP1024_IzvjestajDelegate, Me.onPMIP1024_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies, then returns the DataSet. Because sMessage is ByRef,
        ''' the caller's variable holds the message written during the call, replacing what it held
        ''' before.
        ''' </summary>
        Public Function SpecifikacijaRS_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal isZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.SpecifikacijaRS_Izvjestaj
            Return MyBase.Channel.SpecifikacijaRS_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, isZbirno, ObrJed, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts SpecifikacijaRS_Izvjestaj without blocking. The callback runs when the call ends,
        ''' and asyncState is handed back through the IAsyncResult. The reply message is read from
        ''' EndSpecifikacijaRS_Izvjestaj, not from the sMessage passed here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSpecifikacijaRS_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal isZbirno As Boolean, ByVal ObrJed As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginSpecifikacijaRS_Izvjestaj
            Return MyBase.Channel.BeginSpecifikacijaRS_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, isZbirno, ObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the matching Begin call. It returns the DataSet and fills
        ''' sMessage through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSpecifikacijaRS_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndSpecifikacijaRS_Izvjestaj
            Return MyBase.Channel.EndSpecifikacijaRS_Izvjestaj(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the eight-item array from SpecifikacijaRS_IzvjestajAsync by position. For
        ''' example, a call with ZagID 5, Mjesec 3 and Entitet 1 puts 5 at index 1, 3 at index 2 and
        ''' 1 at index 4. Four Integer slots sit in a row at indices 1 to 4, so a shift in either
        ''' list compiles and casts but sends the wrong values.
        ''' </summary>
        Private Function OnBeginSpecifikacijaRS_Izvjestaj(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Dim Entitet As Integer = CType(inValues(4),Integer)
            Dim isZbirno As Boolean = CType(inValues(5),Boolean)
            Dim ObrJed As String = CType(inValues(6),String)
            ' sMessage is the last item, at index 7, after ObrJed at index 6. It reaches the
            ' channel only as an input.
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginSpecifikacijaRS_Izvjestaj(FirmaID, ZagID, Mjesec, Godina, Entitet, isZbirno, ObrJed, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same shape as the other OnEnd methods: sMessage starts as Nothing and is filled by the
        ''' End call through ByRef. It is returned at index 0, with the DataSet at index 1.
        ''' </summary>
        Private Function OnEndSpecifikacijaRS_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndSpecifikacijaRS_Izvjestaj(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds typed args only when SpecifikacijaRS_IzvjestajCompleted has a handler. state must
        ''' be the InvokeAsyncCompletedEventArgs that InvokeAsync posts.
        ''' </summary>
        Private Sub OnSpecifikacijaRS_IzvjestajCompleted(ByVal state As Object)
            If (Not (Me.SpecifikacijaRS_IzvjestajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent SpecifikacijaRS_IzvjestajCompleted(Me, New SpecifikacijaRS_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState; it forwards Nothing, so the completed args carry UserState
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub SpecifikacijaRS_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal isZbirno As Boolean, ByVal ObrJed As String, ByVal sMessage As String)
            Me.SpecifikacijaRS_IzvjestajAsync(FirmaID, ZagID, Mjesec, Godina, Entitet, isZbirno, ObrJed, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates once and caches them, then queues the call through
        ''' InvokeAsync. The array order must match the indices read in
        ''' OnBeginSpecifikacijaRS_Izvjestaj.
        ''' </summary>
        Public Overloads Sub SpecifikacijaRS_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal Entitet As Integer, ByVal isZbirno As Boolean, ByVal ObrJed As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSpecifikacijaRS_IzvjestajDelegate Is Nothing) Then
                Me.onBeginSpecifikacijaRS_IzvjestajDelegate = AddressOf Me.OnBeginSpecifikacijaRS_Izvjestaj
            End If
            If (Me.onEndSpecifikacijaRS_IzvjestajDelegate Is Nothing) Then
                Me.onEndSpecifikacijaRS_IzvjestajDelegate = AddressOf Me.OnEndSpecifikacijaRS_Izvjestaj
            End If
            If (Me.onSpecifikacijaRS_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onSpecifikacijaRS_IzvjestajCompletedDelegate = AddressOf Me.OnSpecifikacijaRS_IzvjestajCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSpecifikacijaRS_IzvjestajDelegate, New Object() {FirmaID, ZagID, Mjesec, Godina, Entitet, isZbirno, ObrJed, sMessage}, Me.onEndSpecifikacijaRS_IzvjestajDelegate, Me.onSpecifikacijaRS_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the bytes the service sends back for this call. MJESECFilter and GODINA are
        ''' Short, and under Option Strict On a caller holding Integer values must convert them
        ''' explicitly, for example with CShort. A value above 32767 fails in that conversion with
        ''' OverflowException before any call is made.
        ''' </summary>
        Public Function Elektronski_MIP1023(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Elektronski_MIP1023
            Return MyBase.Channel.Elektronski_MIP1023(FirmaID, MJESECFilter, GODINA, Datum, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call; the byte array and the reply message are collected later by
        ''' EndElektronski_MIP1023 using the IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginElektronski_MIP1023(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginElektronski_MIP1023
            Return MyBase.Channel.BeginElektronski_MIP1023(FirmaID, MJESECFilter, GODINA, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the byte array and fills sMessage through ByRef. result must come from
        ''' BeginElektronski_MIP1023 on this channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndElektronski_MIP1023(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndElektronski_MIP1023
            Return MyBase.Channel.EndElektronski_MIP1023(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the five-item array from Elektronski_MIP1023Async. Index 1 is MJESECFilter, 2 is
        ''' GODINA, 3 is Datum and 4 is sMessage. Both Short slots cast cleanly if swapped, so order
        ''' errors surface only in the data the service returns.
        ''' </summary>
        Private Function OnBeginElektronski_MIP1023(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim MJESECFilter As Short = CType(inValues(1),Short)
            Dim GODINA As Short = CType(inValues(2),Short)
            ' Index 3 holds the Date boxed by the Async overload. Moving it would put a Short or
            ' String there instead, and this cast would then fail or misread the value.
            Dim Datum As Date = CType(inValues(3),Date)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginElektronski_MIP1023(FirmaID, MJESECFilter, GODINA, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage at index 0 and the byte array at index 1. sMessage stays Nothing unless
        ''' EndElektronski_MIP1023 assigns it.
        ''' </summary>
        Private Function OnEndElektronski_MIP1023(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndElektronski_MIP1023(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The event's backing field is Nothing while no handler is attached, and then nothing is
        ''' raised. Otherwise the base args are copied into Elektronski_MIP1023CompletedEventArgs.
        ''' </summary>
        Private Sub OnElektronski_MIP1023Completed(ByVal state As Object)
            If (Not (Me.Elektronski_MIP1023CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Elektronski_MIP1023Completed(Me, New Elektronski_MIP1023CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Elektronski_MIP1023Async(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByVal sMessage As String)
            Me.Elektronski_MIP1023Async(FirmaID, MJESECFilter, GODINA, Datum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and queues the call. The array order here
        ''' defines the indices OnBeginElektronski_MIP1023 reads.
        ''' </summary>
        Public Overloads Sub Elektronski_MIP1023Async(ByVal FirmaID As String, ByVal MJESECFilter As Short, ByVal GODINA As Short, ByVal Datum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginElektronski_MIP1023Delegate Is Nothing) Then
                Me.onBeginElektronski_MIP1023Delegate = AddressOf Me.OnBeginElektronski_MIP1023
            End If
            If (Me.onEndElektronski_MIP1023Delegate Is Nothing) Then
                Me.onEndElektronski_MIP1023Delegate = AddressOf Me.OnEndElektronski_MIP1023
            End If
            If (Me.onElektronski_MIP1023CompletedDelegate Is Nothing) Then
                Me.onElektronski_MIP1023CompletedDelegate = AddressOf Me.OnElektronski_MIP1023Completed
            End If
            MyBase.InvokeAsync(Me.onBeginElektronski_MIP1023Delegate, New Object() {FirmaID, MJESECFilter, GODINA, Datum, sMessage}, Me.onEndElektronski_MIP1023Delegate, Me.onElektronski_MIP1023CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' SYNOLIA1022 takes a year and a date but no month, unlike MIP1023. Code switching between the
        ''' two must drop or add the month argument.
        ''' </summary>
        Public Function Elektronski_SYNOLIA1022(ByVal FirmaID As String, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Elektronski_SYNOLIA1022
            ' Blocks until the service returns the byte array. The caller's sMessage is
            ' overwritten through ByRef with the message from the reply.
            Return MyBase.Channel.Elektronski_SYNOLIA1022(FirmaID, GODINA, Datum, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns the IAsyncResult that EndElektronski_SYNOLIA1022 needs. The
        ''' callback receives the same object when the call ends.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginElektronski_SYNOLIA1022(ByVal FirmaID As String, ByVal GODINA As Short, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginElektronski_SYNOLIA1022
            Return MyBase.Channel.BeginElektronski_SYNOLIA1022(FirmaID, GODINA, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call. It returns the byte array and writes the reply message into
        ''' sMessage through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndElektronski_SYNOLIA1022(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndElektronski_SYNOLIA1022
            Return MyBase.Channel.EndElektronski_SYNOLIA1022(sMessage, result)
        End Function
        
        ''' <summary>
        ''' FirmaID comes from index 0. The array has four items, one fewer than for
        ''' Elektronski_MIP1023, so indices copied from that method would be off by one from index 1
        ''' onward.
        ''' </summary>
        Private Function OnBeginElektronski_SYNOLIA1022(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Index 1 is the year and index 2 the date, matching the four-item array built in
            ' Elektronski_SYNOLIA1022Async.
            Dim GODINA As Short = CType(inValues(1),Short)
            Dim Datum As Date = CType(inValues(2),Date)
            ' sMessage is the last slot, at index 3, and is only sent; the reply message comes
            ' back through OnEndElektronski_SYNOLIA1022.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginElektronski_SYNOLIA1022(FirmaID, GODINA, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns sMessage at index 0 and the byte array at index 1. sMessage stays Nothing if the
        ''' End call leaves it unassigned.
        ''' </summary>
        Private Function OnEndElektronski_SYNOLIA1022(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndElektronski_SYNOLIA1022(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Elektronski_SYNOLIA1022Completed only when a handler is attached. The base args
        ''' from InvokeAsync supply Results, Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnElektronski_SYNOLIA1022Completed(ByVal state As Object)
            If (Not (Me.Elektronski_SYNOLIA1022CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Elektronski_SYNOLIA1022Completed(Me, New Elektronski_SYNOLIA1022CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Elektronski_SYNOLIA1022Async(ByVal FirmaID As String, ByVal GODINA As Short, ByVal Datum As Date, ByVal sMessage As String)
            Me.Elektronski_SYNOLIA1022Async(FirmaID, GODINA, Datum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use. The four-item array below is the one whose layout
        ''' OnBeginElektronski_SYNOLIA1022 depends on.
        ''' </summary>
        Public Overloads Sub Elektronski_SYNOLIA1022Async(ByVal FirmaID As String, ByVal GODINA As Short, ByVal Datum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginElektronski_SYNOLIA1022Delegate Is Nothing) Then
                Me.onBeginElektronski_SYNOLIA1022Delegate = AddressOf Me.OnBeginElektronski_SYNOLIA1022
            End If
            If (Me.onEndElektronski_SYNOLIA1022Delegate Is Nothing) Then
                Me.onEndElektronski_SYNOLIA1022Delegate = AddressOf Me.OnEndElektronski_SYNOLIA1022
            End If
            If (Me.onElektronski_SYNOLIA1022CompletedDelegate Is Nothing) Then
                Me.onElektronski_SYNOLIA1022CompletedDelegate = AddressOf Me.OnElektronski_SYNOLIA1022Completed
            End If
            MyBase.InvokeAsync(Me.onBeginElektronski_SYNOLIA1022Delegate, New Object() {FirmaID, GODINA, Datum, sMessage}, Me.onEndElektronski_SYNOLIA1022Delegate, Me.onElektronski_SYNOLIA1022CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' MJESEC comes before GODINA, and both are Short, so swapping them at a call site compiles
        ''' and is noticed only from the returned bytes. The reply message is written to sMessage
        ''' through ByRef.
        ''' </summary>
        Public Function Elektronski_EPP(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Elektronski_EPP
            Return MyBase.Channel.Elektronski_EPP(FirmaID, MJESEC, GODINA, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts Elektronski_EPP without blocking; pair it with EndElektronski_EPP using the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginElektronski_EPP(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginElektronski_EPP
            Return MyBase.Channel.BeginElektronski_EPP(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the byte array from the Begin call and fills sMessage through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndElektronski_EPP(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndElektronski_EPP
            Return MyBase.Channel.EndElektronski_EPP(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 is MJESEC, 2 is GODINA and 3 is sMessage, matching the four-item array built in
        ''' Elektronski_EPPAsync.
        ''' </summary>
        Private Function OnBeginElektronski_EPP(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim MJESEC As Short = CType(inValues(1),Short)
            Dim GODINA As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginElektronski_EPP(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage at index 0 and the byte array at index 1 for the completed args.
        ''' </summary>
        Private Function OnEndElektronski_EPP(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndElektronski_EPP(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The event's backing field is Nothing when no handler is attached, and then no args are
        ''' created.
        ''' </summary>
        Private Sub OnElektronski_EPPCompleted(ByVal state As Object)
            If (Not (Me.Elektronski_EPPCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Elektronski_EPPCompleted(Me, New Elektronski_EPPCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Elektronski_EPPAsync(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String)
            Me.Elektronski_EPPAsync(FirmaID, MJESEC, GODINA, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the delegates once and reuses them, then hands the array to InvokeAsync. Its
        ''' order must match OnBeginElektronski_EPP.
        ''' </summary>
        Public Overloads Sub Elektronski_EPPAsync(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginElektronski_EPPDelegate Is Nothing) Then
                Me.onBeginElektronski_EPPDelegate = AddressOf Me.OnBeginElektronski_EPP
            End If
            If (Me.onEndElektronski_EPPDelegate Is Nothing) Then
                Me.onEndElektronski_EPPDelegate = AddressOf Me.OnEndElektronski_EPP
            End If
            If (Me.onElektronski_EPPCompletedDelegate Is Nothing) Then
                Me.onElektronski_EPPCompletedDelegate = AddressOf Me.OnElektronski_EPPCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginElektronski_EPPDelegate, New Object() {FirmaID, MJESEC, GODINA, sMessage}, Me.onEndElektronski_EPPDelegate, Me.onElektronski_EPPCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same parameters and return type as Elektronski_EPP and differs only in the
        ''' channel operation it calls. Picking the wrong one of the two therefore compiles without
        ''' any hint.
        ''' </summary>
        Public Function Elektronski_EPP2(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Elektronski_EPP2
            Return MyBase.Channel.Elektronski_EPP2(FirmaID, MJESEC, GODINA, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts Elektronski_EPP2. Results are read through EndElektronski_EPP2 with the returned
        ''' IAsyncResult, not through the EPP End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginElektronski_EPP2(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginElektronski_EPP2
            Return MyBase.Channel.BeginElektronski_EPP2(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the byte array and fills sMessage through ByRef. result must come from
        ''' BeginElektronski_EPP2.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndElektronski_EPP2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndElektronski_EPP2
            Return MyBase.Channel.EndElektronski_EPP2(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index layout is the same as for Elektronski_EPP: 0 FirmaID, 1 MJESEC, 2 GODINA, 3
        ''' sMessage.
        ''' </summary>
        Private Function OnBeginElektronski_EPP2(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim MJESEC As Short = CType(inValues(1),Short)
            Dim GODINA As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginElektronski_EPP2(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by EndElektronski_EPP2. The array is sMessage
        ''' then the byte array.
        ''' </summary>
        Private Function OnEndElektronski_EPP2(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndElektronski_EPP2(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Elektronski_EPP2Completed only if a handler is attached, and casts state to the
        ''' base completed args.
        ''' </summary>
        Private Sub OnElektronski_EPP2Completed(ByVal state As Object)
            If (Not (Me.Elektronski_EPP2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Elektronski_EPP2Completed(Me, New Elektronski_EPP2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub Elektronski_EPP2Async(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String)
            Me.Elektronski_EPP2Async(FirmaID, MJESEC, GODINA, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on the first call. The array must keep the order
        ''' OnBeginElektronski_EPP2 reads.
        ''' </summary>
        Public Overloads Sub Elektronski_EPP2Async(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginElektronski_EPP2Delegate Is Nothing) Then
                Me.onBeginElektronski_EPP2Delegate = AddressOf Me.OnBeginElektronski_EPP2
            End If
            If (Me.onEndElektronski_EPP2Delegate Is Nothing) Then
                Me.onEndElektronski_EPP2Delegate = AddressOf Me.OnEndElektronski_EPP2
            End If
            If (Me.onElektronski_EPP2CompletedDelegate Is Nothing) Then
                Me.onElektronski_EPP2CompletedDelegate = AddressOf Me.OnElektronski_EPP2Completed
            End If
            MyBase.InvokeAsync(Me.onBeginElektronski_EPP2Delegate, New Object() {FirmaID, MJESEC, GODINA, sMessage}, Me.onEndElektronski_EPP2Delegate, Me.onElektronski_EPP2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Here Godina comes before Mjesec, the reverse of the Elektronski_EPP methods, and both
        ''' are Integer rather than Short. Arguments copied from one call to the other need
        ''' reordering.
        ''' </summary>
        Public Function UgovoriOD_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.UgovoriOD_PopulateGrid
            Return MyBase.Channel.UgovoriOD_PopulateGrid(FirmaID, Godina, Mjesec, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the grid query; the DataSet and reply message are collected by
        ''' EndUgovoriOD_PopulateGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUgovoriOD_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_PopulateGrid
            Return MyBase.Channel.BeginUgovoriOD_PopulateGrid(FirmaID, Godina, Mjesec, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the Begin call and writes the reply message into sMessage
        ''' through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUgovoriOD_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_PopulateGrid
            Return MyBase.Channel.EndUgovoriOD_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 is Godina and index 2 is Mjesec, as built in UgovoriOD_PopulateGridAsync. Both
        ''' are Integer, so a swap still casts cleanly.
        ''' </summary>
        Private Function OnBeginUgovoriOD_PopulateGrid(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginUgovoriOD_PopulateGrid(FirmaID, Godina, Mjesec, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs sMessage at index 0 and the DataSet at index 1. sMessage stays Nothing unless the
        ''' End call sets it.
        ''' </summary>
        Private Function OnEndUgovoriOD_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndUgovoriOD_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The event's backing field is Nothing without handlers, and then nothing is raised.
        ''' </summary>
        Private Sub OnUgovoriOD_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.UgovoriOD_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriOD_PopulateGridCompleted(Me, New UgovoriOD_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with no userState; it forwards Nothing.
        ''' </summary>
        Public Overloads Sub UgovoriOD_PopulateGridAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal sMessage As String)
            Me.UgovoriOD_PopulateGridAsync(FirmaID, Godina, Mjesec, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and queues the call. The array order defines the
        ''' indices OnBeginUgovoriOD_PopulateGrid reads.
        ''' </summary>
        Public Overloads Sub UgovoriOD_PopulateGridAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovoriOD_PopulateGridDelegate Is Nothing) Then
                Me.onBeginUgovoriOD_PopulateGridDelegate = AddressOf Me.OnBeginUgovoriOD_PopulateGrid
            End If
            If (Me.onEndUgovoriOD_PopulateGridDelegate Is Nothing) Then
                Me.onEndUgovoriOD_PopulateGridDelegate = AddressOf Me.OnEndUgovoriOD_PopulateGrid
            End If
            If (Me.onUgovoriOD_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onUgovoriOD_PopulateGridCompletedDelegate = AddressOf Me.OnUgovoriOD_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUgovoriOD_PopulateGridDelegate, New Object() {FirmaID, Godina, Mjesec, sMessage}, Me.onEndUgovoriOD_PopulateGridDelegate, Me.onUgovoriOD_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet in xDS together with the isNew flag and returns the Integer the
        ''' service replies with. The reply message is written to sMessage through ByRef.
        ''' </summary>
        Public Function UgovoriOD_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.SolreRel.ISolreRel.UgovoriOD_Snimi
            Return MyBase.Channel.UgovoriOD_Snimi(FirmaID, xDS, isNew, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts UgovoriOD_Snimi without blocking; the Integer result and reply message come from
        ''' EndUgovoriOD_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUgovoriOD_Snimi(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginUgovoriOD_Snimi
            Return MyBase.Channel.BeginUgovoriOD_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer result of the Begin call and fills sMessage through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUgovoriOD_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.SolreRel.ISolreRel.EndUgovoriOD_Snimi
            Return MyBase.Channel.EndUgovoriOD_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 must hold a DataSet. CType from Object to a reference type lets Nothing through
        ''' as Nothing but throws InvalidCastException for any other type. Index 2 is isNew and
        ''' index 3 is sMessage.
        ''' </summary>
        Private Function OnBeginUgovoriOD_Snimi(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginUgovoriOD_Snimi(FirmaID, xDS, isNew, sMessage, callback, asyncState)
        End Function
    End Class
    
End Namespace
