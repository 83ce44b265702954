' Forwards a set of service operations from the client to a WCF service through the proxy channel
' that ClientBase manages, offering most of them in three calling styles. The synchronous style
' blocks on MyBase.Channel and hands ByRef message arguments straight through, and the Begin/End
' pair exposes the channel's IAsyncResult pattern. In the event-based style, XxxAsync packs the
' arguments into an Object array. ClientBase.InvokeAsync then passes that array to a private
' OnBeginXxx, which unpacks it by position; next it calls OnEndXxx, which gathers the out value
' and result into a Results array; last it calls OnXxxCompleted, which raises the public event.
' The position of each argument in these arrays is the rule that ties the three private helpers of
' each operation together.
Imports System.ServiceModel
Imports System.ServiceModel.Description

Namespace SolreRel
Partial Public Class SolreRelClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
    Implements LineWin.SolreRel.ISolreRel

    ''' <summary>
    ''' Begin step of the event-based ObustaveGod_Izvjestaj call. ObustaveGod_IzvjestajAsync builds
    ''' inValues as {FirmaID, PeriodDO, Aktivni, sMessage}, so indexes 0 to 3 here must keep that
    ''' order. If the order changes, a cast fails or two same-typed values silently swap.
    ''' </summary>
    Private Function OnBeginObustaveGod_Izvjestaj(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim PeriodDO As Integer = CType(inValues(1), Integer)
        ' The Async overload boxes Aktivni as an Int16, so this cast unboxes the same type and
        ' cannot narrow or overflow.
        Dim Aktivni As Int16 = CType(inValues(2), Int16)
        ' sMessage reaches Begin only as input. The message the service sends back is read later
        ' in OnEndObustaveGod_Izvjestaj, not from this local.
        Dim sMessage As String = CType(inValues(3), String)
        Return Me.BeginObustaveGod_Izvjestaj(FirmaID, PeriodDO, Aktivni, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' ClientBase calls this when the channel operation completes. sMessage starts as the default
    ''' String (Nothing), and End fills it in through its ByRef parameter.
    ''' </summary>
    Private Function OnEndObustaveGod_Izvjestaj(result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndObustaveGod_Izvjestaj(sMessage, result)
        ' Results holds the out message at index 0 and the DataSet at index 1. Whatever reads
        ' e.Results in the completed handler relies on that order.
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' ClientBase calls this after the End step. Here state is the InvokeAsyncCompletedEventArgs it
    ''' built from OnEnd's Results array or from the exception End threw.
    ''' </summary>
    Private Sub OnObustaveGod_IzvjestajCompleted(state As Object)
        ' ObustaveGod_IzvjestajCompletedEvent is the backing delegate the compiler creates for the
        ' event. Checking it first avoids building event args when no handler is subscribed.
        If (Not (Me.ObustaveGod_IzvjestajCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            ' Error, Cancelled and UserState are copied unchanged. This lets a handler detect a
            ' failed call and match the event to the userState it passed in.
            RaiseEvent ObustaveGod_IzvjestajCompleted(Me, New ObustaveGod_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Passes Nothing as userState, so the handler sees UserState as Nothing. Overlapping calls
    ''' made through this overload cannot be told apart in the event.
    ''' </summary>
    Public Overloads Sub ObustaveGod_IzvjestajAsync(FirmaID As String, PeriodDO As Integer, Aktivni As Int16, sMessage As String)
        Me.ObustaveGod_IzvjestajAsync(FirmaID, PeriodDO, Aktivni, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Returns at once, and ObustaveGod_IzvjestajCompleted fires later. ClientBase posts it through
    ''' the synchronization context captured at this call, for example the UI thread in a forms
    ''' application.
    ''' </summary>
    Public Overloads Sub ObustaveGod_IzvjestajAsync(FirmaID As String, PeriodDO As Integer, Aktivni As Int16, sMessage As String, userState As Object)
        ' All three delegates are created on first use and cached in fields. Later calls on the
        ' same client instance reuse them instead of allocating new ones.
        If (Me.onBeginObustaveGod_IzvjestajDelegate Is Nothing) Then
            Me.onBeginObustaveGod_IzvjestajDelegate = AddressOf Me.OnBeginObustaveGod_Izvjestaj
        End If
        If (Me.onEndObustaveGod_IzvjestajDelegate Is Nothing) Then
            Me.onEndObustaveGod_IzvjestajDelegate = AddressOf Me.OnEndObustaveGod_Izvjestaj
        End If
        If (Me.onObustaveGod_IzvjestajCompletedDelegate Is Nothing) Then
            Me.onObustaveGod_IzvjestajCompletedDelegate = AddressOf Me.OnObustaveGod_IzvjestajCompleted
        End If
        ' The array order here must match the indexes OnBeginObustaveGod_Izvjestaj reads. sMessage
        ' is passed ByVal, so the service's reply message reaches the caller only through the
        ' event args.
        Me.InvokeAsync(Me.onBeginObustaveGod_IzvjestajDelegate, New Object() {FirmaID, PeriodDO, Aktivni, sMessage}, Me.onEndObustaveGod_IzvjestajDelegate, Me.onObustaveGod_IzvjestajCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocks until the service answers and returns its String. Communication failures and service
    ''' faults surface as exceptions thrown from the Channel call.
    ''' </summary>
    Public Function Evidencija_DopuniSateDnevne(FirmaID As String, Godina As Integer, Mjesec As Integer, Dio As Integer, bSaVerifikacijom As Boolean, VrstaRadaID As Integer, Sati As Decimal, Napomena As String, PlacePravo As Short, Vrsta As Short, SingleDatum As Date, Kolona As String, Tekst As String) As String Implements LineWin.SolreRel.ISolreRel.Evidencija_DopuniSateDnevne
        Return MyBase.Channel.Evidencija_DopuniSateDnevne(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, VrstaRadaID, Sati, Napomena, PlacePravo, Vrsta, SingleDatum, Kolona, Tekst)
    End Function

    ''' <summary>
    ''' EditorBrowsable Advanced hides this from IntelliSense by default. The IAsyncResult it
    ''' returns must be handed to EndEvidencija_DopuniSateDnevne to obtain the String.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginEvidencija_DopuniSateDnevne(FirmaID As String, Godina As Integer, Mjesec As Integer, Dio As Integer, bSaVerifikacijom As Boolean, VrstaRadaID As Integer, Sati As Decimal, Napomena As String, PlacePravo As Short, Vrsta As Short, SingleDatum As Date, Kolona As String, Tekst As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginEvidencija_DopuniSateDnevne
        Return MyBase.Channel.BeginEvidencija_DopuniSateDnevne(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, VrstaRadaID, Sati, Napomena, PlacePravo, Vrsta, SingleDatum, Kolona, Tekst, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks if the operation has not finished yet. It rethrows any fault or communication error
    ''' raised by the call that began it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndEvidencija_DopuniSateDnevne(result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndEvidencija_DopuniSateDnevne
        Return MyBase.Channel.EndEvidencija_DopuniSateDnevne(result)
    End Function

    ''' <summary>
    ''' Unpacks the 13 values in the same order Evidencija_DopuniSateDnevneAsync packs them. Index 1
    ''' is Godina and index 2 is Mjesec, which is the reverse of TimeSheet, where the month comes
    ''' first.
    ''' </summary>
    Private Function OnBeginEvidencija_DopuniSateDnevne(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim Godina As Integer = CType(inValues(1), Integer)
        Dim Mjesec As Integer = CType(inValues(2), Integer)
        Dim Dio As Integer = CType(inValues(3), Integer)
        ' bSaVerifikacijom sits at index 4, between Dio and VrstaRadaID. Moving it in one array
        ' but not the other breaks the Boolean cast.
        Dim bSaVerifikacijom As Boolean = CType(inValues(4), Boolean)
        Dim VrstaRadaID As Integer = CType(inValues(5), Integer)
        ' Sati arrives boxed as a Decimal, so this cast is an exact unboxing with no rounding.
        Dim Sati As Decimal = CType(inValues(6), Decimal)
        Dim Napomena As String = CType(inValues(7), String)
        ' PlacePravo and Vrsta are adjacent Shorts at indexes 8 and 9. Swapping them in the
        ' packing array would still cast cleanly and would only send wrong values.
        Dim PlacePravo As Short = CType(inValues(8), Short)
        Dim Vrsta As Short = CType(inValues(9), Short)
        Dim SingleDatum As Date = CType(inValues(10), Date)
        ' Kolona and Tekst are both Strings at indexes 11 and 12, so an order slip between them
        ' would not raise a cast error either.
        Dim Kolona As String = CType(inValues(11), String)
        Dim Tekst As String = CType(inValues(12), String)
        Return Me.BeginEvidencija_DopuniSateDnevne(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, VrstaRadaID, Sati, Napomena, PlacePravo, Vrsta, SingleDatum, Kolona, Tekst, callback, asyncState)
    End Function

    ''' <summary>
    ''' The operation has no ByRef parameters, so Results holds only the returned String, at index
    ''' 0.
    ''' </summary>
    Private Function OnEndEvidencija_DopuniSateDnevne(result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndEvidencija_DopuniSateDnevne(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Same pattern as the other completed handlers: the event args are built only when a handler
    ''' is attached, wrapping e.Results and the status fields.
    ''' </summary>
    Private Sub OnEvidencija_DopuniSateDnevneCompleted(state As Object)
        If (Not (Me.Evidencija_DopuniSateDnevneCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent Evidencija_DopuniSateDnevneCompleted(Me, New Evidencija_DopuniSateDnevneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with userState Nothing to the full overload below.
    ''' </summary>
    Public Overloads Sub Evidencija_DopuniSateDnevneAsync(FirmaID As String, Godina As Integer, Mjesec As Integer, Dio As Integer, bSaVerifikacijom As Boolean, VrstaRadaID As Integer, Sati As Decimal, Napomena As String, PlacePravo As Short, Vrsta As Short, SingleDatum As Date, Kolona As String, Tekst As String)
        Me.Evidencija_DopuniSateDnevneAsync(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, VrstaRadaID, Sati, Napomena, PlacePravo, Vrsta, SingleDatum, Kolona, Tekst, Nothing)
    End Sub

    ''' <summary>
    ''' Creates and caches its three delegates on first use, then queues the call through
    ''' ClientBase.InvokeAsync. The completion is raised later as
    ''' Evidencija_DopuniSateDnevneCompleted.
    ''' </summary>
    Public Overloads Sub Evidencija_DopuniSateDnevneAsync(FirmaID As String, Godina As Integer, Mjesec As Integer, Dio As Integer, bSaVerifikacijom As Boolean, VrstaRadaID As Integer, Sati As Decimal, Napomena As String, PlacePravo As Short, Vrsta As Short, SingleDatum As Date, Kolona As String, Tekst As String, userState As Object)
        If (Me.onBeginEvidencija_DopuniSateDnevneDelegate Is Nothing) Then
            Me.onBeginEvidencija_DopuniSateDnevneDelegate = AddressOf Me.OnBeginEvidencija_DopuniSateDnevne
        End If
        If (Me.onEndEvidencija_DopuniSateDnevneDelegate Is Nothing) Then
            Me.onEndEvidencija_DopuniSateDnevneDelegate = AddressOf Me.OnEndEvidencija_DopuniSateDnevne
        End If
        If (Me.onEvidencija_DopuniSateDnevneCompletedDelegate Is Nothing) Then
            Me.onEvidencija_DopuniSateDnevneCompletedDelegate = AddressOf Me.OnEvidencija_DopuniSateDnevneCompleted
        End If
        ' Packing order here is the single source for the indexes read in
        ' OnBeginEvidencija_DopuniSateDnevne. Any parameter added or reordered must be changed in
        ' both places.
        Me.InvokeAsync(Me.onBeginEvidencija_DopuniSateDnevneDelegate, New Object() {FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, VrstaRadaID, Sati, Napomena, PlacePravo, Vrsta, SingleDatum, Kolona, Tekst}, Me.onEndEvidencija_DopuniSateDnevneDelegate, Me.onEvidencija_DopuniSateDnevneCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' sMessage is ByRef, so after the call the caller's variable holds whatever message the
    ''' service returned, and the DataSet is the return value. MJESEC precedes GODINA in this
    ''' signature.
    ''' </summary>
    Public Function TimeSheet(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.TimeSheet
        Return MyBase.Channel.TimeSheet(FirmaID, MJESEC, GODINA, DIO, Jezik, sMessage)
    End Function

    ''' <summary>
    ''' sMessage is ByRef here only to match the contract. The message the service returns is
    ''' delivered through EndTimeSheet's sMessage.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginTimeSheet(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, ByRef sMessage As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginTimeSheet
        Return MyBase.Channel.BeginTimeSheet(FirmaID, MJESEC, GODINA, DIO, Jezik, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' sMessage is listed before result, unlike the order of most End methods. EndTimeSheet writes
    ''' the service's message into it and returns the DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndTimeSheet(ByRef sMessage As String, result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndTimeSheet
        Return MyBase.Channel.EndTimeSheet(sMessage, result)
    End Function

    ''' <summary>
    ''' A call such as TimeSheetAsync with month 3 puts 3 at index 1 and the year at index 2. This
    ''' method reads index 1 as MJESEC and index 2 as GODINA, with Jezik at index 4 and sMessage at
    ''' index 5.
    ''' </summary>
    Private Function OnBeginTimeSheet(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim MJESEC As Integer = CType(inValues(1), Integer)
        Dim GODINA As Integer = CType(inValues(2), Integer)
        Dim DIO As Integer = CType(inValues(3), Integer)
        Dim Jezik As String = CType(inValues(4), String)
        Dim sMessage As String = CType(inValues(5), String)
        Return Me.BeginTimeSheet(FirmaID, MJESEC, GODINA, DIO, Jezik, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' sMessage begins as Nothing, and EndTimeSheet overwrites it through its ByRef parameter
    ''' before the Results array is built.
    ''' </summary>
    Private Function OnEndTimeSheet(result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndTimeSheet(sMessage, result)
        ' Index 0 holds the message and index 1 the DataSet, the same layout the other DataSet
        ' operations in this class use.
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Raises TimeSheetCompleted only when a handler is attached. Results and status come from the
    ''' InvokeAsyncCompletedEventArgs that ClientBase passes in state.
    ''' </summary>
    Private Sub OnTimeSheetCompleted(state As Object)
        If (Not (Me.TimeSheetCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent TimeSheetCompleted(Me, New TimeSheetCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub TimeSheetAsync(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, sMessage As String)
        Me.TimeSheetAsync(FirmaID, MJESEC, GODINA, DIO, Jezik, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Creates the cached delegates once per client instance and then hands everything to
    ''' ClientBase.InvokeAsync, so the call does not block.
    ''' </summary>
    Public Overloads Sub TimeSheetAsync(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, sMessage As String, userState As Object)
        If (Me.onBeginTimeSheetDelegate Is Nothing) Then
            Me.onBeginTimeSheetDelegate = AddressOf Me.OnBeginTimeSheet
        End If
        If (Me.onEndTimeSheetDelegate Is Nothing) Then
            Me.onEndTimeSheetDelegate = AddressOf Me.OnEndTimeSheet
        End If
        If (Me.onTimeSheetCompletedDelegate Is Nothing) Then
            Me.onTimeSheetCompletedDelegate = AddressOf Me.OnTimeSheetCompleted
        End If
        ' The six values are packed in the order OnBeginTimeSheet unpacks them.
        Me.InvokeAsync(Me.onBeginTimeSheetDelegate, New Object() {FirmaID, MJESEC, GODINA, DIO, Jezik, sMessage}, Me.onEndTimeSheetDelegate, Me.onTimeSheetCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' The Sinteticki flag is the only argument TimeSheet lacks. It sits between Jezik and sMessage
    ''' here and in every array below.
    ''' </summary>
    Public Function TimeSheet_Rekap(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, Sinteticki As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.TimeSheet_Rekap
        Return MyBase.Channel.TimeSheet_Rekap(FirmaID, MJESEC, GODINA, DIO, Jezik, Sinteticki, sMessage)
    End Function

    ''' <summary>
    ''' Passes all seven inputs plus the callback and state to the channel. The matching
    ''' EndTimeSheet_Rekap supplies the DataSet and message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginTimeSheet_Rekap(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, Sinteticki As Boolean, ByRef sMessage As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginTimeSheet_Rekap
        Return MyBase.Channel.BeginTimeSheet_Rekap(FirmaID, MJESEC, GODINA, DIO, Jezik, Sinteticki, sMessage, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndTimeSheet_Rekap(ByRef sMessage As String, result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndTimeSheet_Rekap
        Return MyBase.Channel.EndTimeSheet_Rekap(sMessage, result)
    End Function

    ''' <summary>
    ''' Reads seven values. Sinteticki is at index 5 and sMessage at index 6, so inserting a
    ''' parameter before Sinteticki shifts both.
    ''' </summary>
    Private Function OnBeginTimeSheet_Rekap(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim MJESEC As Integer = CType(inValues(1), Integer)
        Dim GODINA As Integer = CType(inValues(2), Integer)
        Dim DIO As Integer = CType(inValues(3), Integer)
        Dim Jezik As String = CType(inValues(4), String)
        Dim Sinteticki As Boolean = CType(inValues(5), Boolean)
        Dim sMessage As String = CType(inValues(6), String)
        Return Me.BeginTimeSheet_Rekap(FirmaID, MJESEC, GODINA, DIO, Jezik, Sinteticki, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the message through the ByRef argument of EndTimeSheet_Rekap and returns {message,
    ''' DataSet}.
    ''' </summary>
    Private Function OnEndTimeSheet_Rekap(result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndTimeSheet_Rekap(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Wraps the same Results array in TimeSheet_RekapCompletedEventArgs when a handler is
    ''' subscribed.
    ''' </summary>
    Private Sub OnTimeSheet_RekapCompleted(state As Object)
        If (Not (Me.TimeSheet_RekapCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent TimeSheet_RekapCompleted(Me, New TimeSheet_RekapCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub TimeSheet_RekapAsync(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, Sinteticki As Boolean, sMessage As String)
        Me.TimeSheet_RekapAsync(FirmaID, MJESEC, GODINA, DIO, Jezik, Sinteticki, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Follows the same lazy delegate caching as the other Async methods, then queues the call
    ''' through InvokeAsync.
    ''' </summary>
    Public Overloads Sub TimeSheet_RekapAsync(FirmaID As String, MJESEC As Integer, GODINA As Integer, DIO As Integer, Jezik As String, Sinteticki As Boolean, sMessage As String, userState As Object)
        If (Me.onBeginTimeSheet_RekapDelegate Is Nothing) Then
            Me.onBeginTimeSheet_RekapDelegate = AddressOf Me.OnBeginTimeSheet_Rekap
        End If
        If (Me.onEndTimeSheet_RekapDelegate Is Nothing) Then
            Me.onEndTimeSheet_RekapDelegate = AddressOf Me.OnEndTimeSheet_Rekap
        End If
        If (Me.onTimeSheet_RekapCompletedDelegate Is Nothing) Then
            Me.onTimeSheet_RekapCompletedDelegate = AddressOf Me.OnTimeSheet_RekapCompleted
        End If
        Me.InvokeAsync(Me.onBeginTimeSheet_RekapDelegate, New Object() {FirmaID, MJESEC, GODINA, DIO, Jezik, Sinteticki, sMessage}, Me.onEndTimeSheet_RekapDelegate, Me.onTimeSheet_RekapCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Returns nothing. A failure on the service side or the connection can only surface as an
    ''' exception from this call.
    ''' </summary>
    Public Sub Evidencija_BrisiSVE(FirmaID As String, Godina As Integer, Mjesec As Integer, dio As Integer) Implements LineWin.SolreRel.ISolreRel.Evidencija_BrisiSVE
        MyBase.Channel.Evidencija_BrisiSVE(FirmaID, Godina, Mjesec, dio)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginEvidencija_BrisiSVE(FirmaID As String, Godina As Integer, Mjesec As Integer, dio As Integer, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginEvidencija_BrisiSVE
        Return MyBase.Channel.BeginEvidencija_BrisiSVE(FirmaID, Godina, Mjesec, dio, callback, asyncState)
    End Function

    ''' <summary>
    ''' Has no return value, but it blocks until completion and rethrows any exception the operation
    ''' produced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Sub EndEvidencija_BrisiSVE(result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndEvidencija_BrisiSVE
        MyBase.Channel.EndEvidencija_BrisiSVE(result)
    End Sub

    ''' <summary>
    ''' Unpacks the four values in the order {FirmaID, Godina, Mjesec, dio} that
    ''' Evidencija_BrisiSVEAsync builds.
    ''' </summary>
    Private Function OnBeginEvidencija_BrisiSVE(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim Godina As Integer = CType(inValues(1), Integer)
        Dim Mjesec As Integer = CType(inValues(2), Integer)
        Dim dio As Integer = CType(inValues(3), Integer)
        Return Me.BeginEvidencija_BrisiSVE(FirmaID, Godina, Mjesec, dio, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns Nothing because the operation has neither a result nor a ByRef parameter. An
    ''' exception thrown by End is what reaches the completed event as Error.
    ''' </summary>
    Private Function OnEndEvidencija_BrisiSVE(result As System.IAsyncResult) As Object()
        Me.EndEvidencija_BrisiSVE(result)
        Return Nothing
    End Function

    ''' <summary>
    ''' Raises its event only when at least one handler is attached.
    ''' </summary>
    Private Sub OnEvidencija_BrisiSVECompleted(state As Object)
        If (Not (Me.Evidencija_BrisiSVECompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            ' Uses the plain AsyncCompletedEventArgs because there are no Results to expose, only
            ' Error, Cancelled and UserState.
            RaiseEvent Evidencija_BrisiSVECompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub Evidencija_BrisiSVEAsync(FirmaID As String, Godina As Integer, Mjesec As Integer, dio As Integer)
        Me.Evidencija_BrisiSVEAsync(FirmaID, Godina, Mjesec, dio, Nothing)
    End Sub

    ''' <summary>
    ''' Creates and caches the three delegates on first use, then queues the call through
    ''' ClientBase.InvokeAsync. The event is raised later as Evidencija_BrisiSVECompleted.
    ''' </summary>
    Public Overloads Sub Evidencija_BrisiSVEAsync(FirmaID As String, Godina As Integer, Mjesec As Integer, dio As Integer, userState As Object)
        If (Me.onBeginEvidencija_BrisiSVEDelegate Is Nothing) Then
            Me.onBeginEvidencija_BrisiSVEDelegate = AddressOf Me.OnBeginEvidencija_BrisiSVE
        End If
        If (Me.onEndEvidencija_BrisiSVEDelegate Is Nothing) Then
            Me.onEndEvidencija_BrisiSVEDelegate = AddressOf Me.OnEndEvidencija_BrisiSVE
        End If
        If (Me.onEvidencija_BrisiSVECompletedDelegate Is Nothing) Then
            Me.onEvidencija_BrisiSVECompletedDelegate = AddressOf Me.OnEvidencija_BrisiSVECompleted
        End If
        Me.InvokeAsync(Me.onBeginEvidencija_BrisiSVEDelegate, New Object() {FirmaID, Godina, Mjesec, dio}, Me.onEndEvidencija_BrisiSVEDelegate, Me.onEvidencija_BrisiSVECompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' errMsg plays the role sMessage plays in the other methods: the service writes into it
    ''' through ByRef while the DataSet is returned. PlacePravo and isSvi are both Shorts.
    ''' </summary>
    Public Function Evidencija_PopulateCBORadnici(FirmaID As String, PlacePravo As Short, isSvi As Short, ByRef errMsg As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Evidencija_PopulateCBORadnici
        Return MyBase.Channel.Evidencija_PopulateCBORadnici(FirmaID, PlacePravo, isSvi, errMsg)
    End Function

    ''' <summary>
    ''' errMsg is an input here. The service's message is delivered through
    ''' EndEvidencija_PopulateCBORadnici.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginEvidencija_PopulateCBORadnici(FirmaID As String, PlacePravo As Short, isSvi As Short, ByRef errMsg As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginEvidencija_PopulateCBORadnici
        Return MyBase.Channel.BeginEvidencija_PopulateCBORadnici(FirmaID, PlacePravo, isSvi, errMsg, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndEvidencija_PopulateCBORadnici(ByRef errMsg As String, result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndEvidencija_PopulateCBORadnici
        Return MyBase.Channel.EndEvidencija_PopulateCBORadnici(errMsg, result)
    End Function

    ''' <summary>
    ''' Unpacks {FirmaID, PlacePravo, isSvi, errMsg}. The two Shorts at indexes 1 and 2 would swap
    ''' without a cast error if the packing order changed.
    ''' </summary>
    Private Function OnBeginEvidencija_PopulateCBORadnici(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim PlacePravo As Short = CType(inValues(1), Short)
        Dim isSvi As Short = CType(inValues(2), Short)
        Dim errMsg As String = CType(inValues(3), String)
        Return Me.BeginEvidencija_PopulateCBORadnici(FirmaID, PlacePravo, isSvi, errMsg, callback, asyncState)
    End Function

    ''' <summary>
    ''' errMsg starts as Nothing and receives the service's message from End. It is then stored at
    ''' index 0 ahead of the DataSet.
    ''' </summary>
    Private Function OnEndEvidencija_PopulateCBORadnici(result As System.IAsyncResult) As Object()
        Dim errMsg As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndEvidencija_PopulateCBORadnici(errMsg, result)
        Return New Object() {errMsg, retVal}
    End Function

    ''' <summary>
    ''' Wraps the Results array in Evidencija_PopulateCBORadniciCompletedEventArgs only when a
    ''' handler is subscribed.
    ''' </summary>
    Private Sub OnEvidencija_PopulateCBORadniciCompleted(state As Object)
        If (Not (Me.Evidencija_PopulateCBORadniciCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent Evidencija_PopulateCBORadniciCompleted(Me, New Evidencija_PopulateCBORadniciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub Evidencija_PopulateCBORadniciAsync(FirmaID As String, PlacePravo As Short, isSvi As Short, errMsg As String)
        Me.Evidencija_PopulateCBORadniciAsync(FirmaID, PlacePravo, isSvi, errMsg, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the delegates on first use and then queues the call. errMsg is passed by value, so
    ''' the caller sees the returned message only in the event args.
    ''' </summary>
    Public Overloads Sub Evidencija_PopulateCBORadniciAsync(FirmaID As String, PlacePravo As Short, isSvi As Short, errMsg As String, userState As Object)
        If (Me.onBeginEvidencija_PopulateCBORadniciDelegate Is Nothing) Then
            Me.onBeginEvidencija_PopulateCBORadniciDelegate = AddressOf Me.OnBeginEvidencija_PopulateCBORadnici
        End If
        If (Me.onEndEvidencija_PopulateCBORadniciDelegate Is Nothing) Then
            Me.onEndEvidencija_PopulateCBORadniciDelegate = AddressOf Me.OnEndEvidencija_PopulateCBORadnici
        End If
        If (Me.onEvidencija_PopulateCBORadniciCompletedDelegate Is Nothing) Then
            Me.onEvidencija_PopulateCBORadniciCompletedDelegate = AddressOf Me.OnEvidencija_PopulateCBORadniciCompleted
        End If
        Me.InvokeAsync(Me.onBeginEvidencija_PopulateCBORadniciDelegate, New Object() {FirmaID, PlacePravo, isSvi, errMsg}, Me.onEndEvidencija_PopulateCBORadniciDelegate, Me.onEvidencija_PopulateCBORadniciCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Takes only FirmaID and Godina. The service's message comes back through the ByRef sMessage,
    ''' and the DataSet comes back as the return value.
    ''' </summary>
    Public Function Invalidi_EP2(FirmaID As String, Godina As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Invalidi_EP2
        Return MyBase.Channel.Invalidi_EP2(FirmaID, Godina, sMessage)
    End Function

    ''' <summary>
    ''' Begins the call. EndInvalidi_EP2 must later be called with the returned IAsyncResult to get
    ''' both the DataSet and the message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginInvalidi_EP2(FirmaID As String, Godina As Integer, ByRef sMessage As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginInvalidi_EP2
        Return MyBase.Channel.BeginInvalidi_EP2(FirmaID, Godina, sMessage, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndInvalidi_EP2(ByRef sMessage As String, result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndInvalidi_EP2
        Return MyBase.Channel.EndInvalidi_EP2(sMessage, result)
    End Function

    ''' <summary>
    ''' Unpacks the three values {FirmaID, Godina, sMessage} in the order Invalidi_EP2Async packs
    ''' them.
    ''' </summary>
    Private Function OnBeginInvalidi_EP2(inValues() As Object, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim Godina As Integer = CType(inValues(1), Integer)
        Dim sMessage As String = CType(inValues(2), String)
        Return Me.BeginInvalidi_EP2(FirmaID, Godina, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Gets the message through End's ByRef parameter and returns {message, DataSet}, the same
    ''' layout as the other report calls.
    ''' </summary>
    Private Function OnEndInvalidi_EP2(result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndInvalidi_EP2(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Raises Invalidi_EP2Completed with the Results array and status fields, but only when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnInvalidi_EP2Completed(state As Object)
        If (Not (Me.Invalidi_EP2CompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent Invalidi_EP2Completed(Me, New Invalidi_EP2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with userState Nothing.
    ''' </summary>
    Public Overloads Sub Invalidi_EP2Async(FirmaID As String, Godina As Integer, sMessage As String)
        Me.Invalidi_EP2Async(FirmaID, Godina, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Creates the three cached delegates on the first call, then passes the packed arguments to
    ''' ClientBase.InvokeAsync.
    ''' </summary>
    Public Overloads Sub Invalidi_EP2Async(FirmaID As String, Godina As Integer, sMessage As String, userState As Object)
        If (Me.onBeginInvalidi_EP2Delegate Is Nothing) Then
            Me.onBeginInvalidi_EP2Delegate = AddressOf Me.OnBeginInvalidi_EP2
        End If
        If (Me.onEndInvalidi_EP2Delegate Is Nothing) Then
            Me.onEndInvalidi_EP2Delegate = AddressOf Me.OnEndInvalidi_EP2
        End If
        If (Me.onInvalidi_EP2CompletedDelegate Is Nothing) Then
            Me.onInvalidi_EP2CompletedDelegate = AddressOf Me.OnInvalidi_EP2Completed
        End If
        Me.InvokeAsync(Me.onBeginInvalidi_EP2Delegate, New Object() {FirmaID, Godina, sMessage}, Me.onEndInvalidi_EP2Delegate, Me.onInvalidi_EP2CompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Takes only FirmaID and has no ByRef message, so a caller gets the DataSet alone, and any
    ''' problem arrives as an exception.
    ''' </summary>
    Public Function Invalidi_EP3(FirmaID As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Invalidi_EP3
        Return MyBase.Channel.Invalidi_EP3(FirmaID)
    End Function

    ''' <summary>
    ''' Passes FirmaID, the callback and the state to the channel. The returned IAsyncResult must go
    ''' to EndInvalidi_EP3.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginInvalidi_EP3(FirmaID As String, callback As System.AsyncCallback, asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginInvalidi_EP3
        Return MyBase.Channel.BeginInvalidi_EP3(FirmaID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the call started by BeginInvalidi_EP3 finishes, then returns its DataSet or
    ''' rethrows its error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndInvalidi_EP3(result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndInvalidi_EP3
        Return MyBase.Channel.EndInvalidi_EP3(result)
    End Function

End Class
End Namespace
