' Wraps remote service operations as a client-side proxy. Each operation comes in up to three
' forms: a blocking call that forwards straight to the channel, a Begin/End pair, and an
' event-based form. In the event-based form, an Async method packs its arguments into an Object
' array and hands three cached delegates to ClientBase.InvokeAsync. The OnBegin delegate unpacks
' that array by index and calls Begin, the OnEnd delegate calls End and packs the ByRef outputs
' into a result array, and the Completed delegate turns that array into an operation-specific
' event. The index order in each array is therefore a contract shared by the Async, OnBegin and
' OnEnd methods.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        
        ''' <summary>
        ''' Event-based entry for VOL_BrisiSTA, and the same pattern as the other Async methods
        ''' below. FirmaID goes to index 0 and StaID, boxed, to index 1 of the argument array. The
        ''' begin delegate must read them back in that order.
        ''' </summary>
        Public Overloads Sub VOL_BrisiSTAAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal userState As Object)
            ' The three delegates are built on first use and kept in fields, so later calls on the
            ' same client reuse them instead of allocating new ones.
            If (Me.onBeginVOL_BrisiSTADelegate Is Nothing) Then
                Me.onBeginVOL_BrisiSTADelegate = AddressOf Me.OnBeginVOL_BrisiSTA
            End If
            If (Me.onEndVOL_BrisiSTADelegate Is Nothing) Then
                Me.onEndVOL_BrisiSTADelegate = AddressOf Me.OnEndVOL_BrisiSTA
            End If
            If (Me.onVOL_BrisiSTACompletedDelegate Is Nothing) Then
                Me.onVOL_BrisiSTACompletedDelegate = AddressOf Me.OnVOL_BrisiSTACompleted
            End If
            ' InvokeAsync calls the begin delegate with the array, passes the IAsyncResult to the
            ' end delegate, and hands the end delegate's array, or the exception it threw, to the
            ' completed delegate. userState is carried through unchanged so callers can tell
            ' overlapping calls apart.
            MyBase.InvokeAsync(Me.onBeginVOL_BrisiSTADelegate, New Object() {FirmaID, StaID}, Me.onEndVOL_BrisiSTADelegate, Me.onVOL_BrisiSTACompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with eight ByRef strings. Because the caller's variables are passed ByRef
        ''' straight through to the channel, whatever the channel writes into them lands directly in
        ''' the caller's variables.
        ''' </summary>
        Public Sub VOL_GetPrijedlogKonta(ByVal FirmaID As String, ByRef KontoObPIO As String, ByRef KontoTrPIO As String, ByRef KontoObNEZ As String, ByRef KontoTrNEZ As String, ByRef KontoObTO As String, ByRef KontoTrTO As String, ByRef KontoObPR As String, ByRef KontoTrPR As String) Implements LineWin.SolreRel.ISolreRel.VOL_GetPrijedlogKonta
            MyBase.Channel.VOL_GetPrijedlogKonta(FirmaID, KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR)
        End Sub
        
        ''' <summary>
        ''' Starts the operation without blocking. Any value written into the ByRef parameters here
        ''' does not carry the results; those arrive only through EndVOL_GetPrijedlogKonta with the
        ''' matching IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVOL_GetPrijedlogKonta(ByVal FirmaID As String, ByRef KontoObPIO As String, ByRef KontoTrPIO As String, ByRef KontoObNEZ As String, ByRef KontoTrNEZ As String, ByRef KontoObTO As String, ByRef KontoTrTO As String, ByRef KontoObPR As String, ByRef KontoTrPR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_GetPrijedlogKonta
            Return MyBase.Channel.BeginVOL_GetPrijedlogKonta(FirmaID, KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call begun with BeginVOL_GetPrijedlogKonta and fills the eight ByRef strings
        ''' from the reply. result must be the IAsyncResult that Begin returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndVOL_GetPrijedlogKonta(ByRef KontoObPIO As String, ByRef KontoTrPIO As String, ByRef KontoObNEZ As String, ByRef KontoTrNEZ As String, ByRef KontoObTO As String, ByRef KontoTrTO As String, ByRef KontoObPR As String, ByRef KontoTrPR As String, ByVal result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndVOL_GetPrijedlogKonta
            MyBase.Channel.EndVOL_GetPrijedlogKonta(KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, result)
        End Sub
        
        ''' <summary>
        ''' Unpacks the nine values in the order VOL_GetPrijedlogKontaAsync packed them: FirmaID at
        ''' index 0, then the eight account strings at indexes 1 through 8.
        ''' </summary>
        Private Function OnBeginVOL_GetPrijedlogKonta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim KontoObPIO As String = CType(inValues(1),String)
            Dim KontoTrPIO As String = CType(inValues(2),String)
            Dim KontoObNEZ As String = CType(inValues(3),String)
            Dim KontoTrNEZ As String = CType(inValues(4),String)
            Dim KontoObTO As String = CType(inValues(5),String)
            Dim KontoTrTO As String = CType(inValues(6),String)
            Dim KontoObPR As String = CType(inValues(7),String)
            Dim KontoTrPR As String = CType(inValues(8),String)
            ' The locals passed ByRef here go out of scope when this method returns, so the
            ' initial account values are only sent. The outputs come back later through
            ' OnEndVOL_GetPrijedlogKonta.
            Return Me.BeginVOL_GetPrijedlogKonta(FirmaID, KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the call finishes. It collects the eight outputs and returns them as the
        ''' Results array seen by the completed handler.
        ''' </summary>
        Private Function OnEndVOL_GetPrijedlogKonta(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing. These locals exist only
            ' as ByRef targets for End, which overwrites them.
            Dim KontoObPIO As String = Me.GetDefaultValueForInitialization(Of String)
            Dim KontoTrPIO As String = Me.GetDefaultValueForInitialization(Of String)
            Dim KontoObNEZ As String = Me.GetDefaultValueForInitialization(Of String)
            Dim KontoTrNEZ As String = Me.GetDefaultValueForInitialization(Of String)
            Dim KontoObTO As String = Me.GetDefaultValueForInitialization(Of String)
            Dim KontoTrTO As String = Me.GetDefaultValueForInitialization(Of String)
            Dim KontoObPR As String = Me.GetDefaultValueForInitialization(Of String)
            Dim KontoTrPR As String = Me.GetDefaultValueForInitialization(Of String)
            ' If End throws, this method returns nothing. InvokeAsync then reports the exception
            ' through e.Error instead of Results.
            Me.EndVOL_GetPrijedlogKonta(KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, result)
            ' The order here fixes the Results indexes: KontoObPIO is Results(0) and KontoTrPR is
            ' Results(7). Whatever reads the event args must use the same order.
            Return New Object() {KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR}
        End Function
        
        ''' <summary>
        ''' state is what InvokeAsync passes in, an InvokeAsyncCompletedEventArgs holding Results,
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnVOL_GetPrijedlogKontaCompleted(ByVal state As Object)
            ' VOL_GetPrijedlogKontaCompletedEvent is the backing field VB generates for the event.
            ' When no handler is attached, it is Nothing and the cast and the allocation of the
            ' args object are skipped.
            If (Not (Me.VOL_GetPrijedlogKontaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Copies the four members of the generic args into the operation-specific args
                ' type, so handlers receive the original userState and any error.
                RaiseEvent VOL_GetPrijedlogKontaCompleted(Me, New VOL_GetPrijedlogKontaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Two such calls in flight at once
        ''' cannot then be told apart by their event args.
        ''' </summary>
        Public Overloads Sub VOL_GetPrijedlogKontaAsync(ByVal FirmaID As String, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNEZ As String, ByVal KontoTrNEZ As String, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String)
            Me.VOL_GetPrijedlogKontaAsync(FirmaID, KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR, Nothing)
        End Sub
        
        ''' <summary>
        ''' The account strings are ByVal here: their starting values are sent to the service, and
        ''' the updated values reach the caller only through the completed event's Results.
        ''' </summary>
        Public Overloads Sub VOL_GetPrijedlogKontaAsync(ByVal FirmaID As String, ByVal KontoObPIO As String, ByVal KontoTrPIO As String, ByVal KontoObNEZ As String, ByVal KontoTrNEZ As String, ByVal KontoObTO As String, ByVal KontoTrTO As String, ByVal KontoObPR As String, ByVal KontoTrPR As String, ByVal userState As Object)
            If (Me.onBeginVOL_GetPrijedlogKontaDelegate Is Nothing) Then
                Me.onBeginVOL_GetPrijedlogKontaDelegate = AddressOf Me.OnBeginVOL_GetPrijedlogKonta
            End If
            If (Me.onEndVOL_GetPrijedlogKontaDelegate Is Nothing) Then
                Me.onEndVOL_GetPrijedlogKontaDelegate = AddressOf Me.OnEndVOL_GetPrijedlogKonta
            End If
            If (Me.onVOL_GetPrijedlogKontaCompletedDelegate Is Nothing) Then
                Me.onVOL_GetPrijedlogKontaCompletedDelegate = AddressOf Me.OnVOL_GetPrijedlogKontaCompleted
            End If
            ' The nine-element array must keep this order. Index 0 is FirmaID, and indexes 1 to 8
            ' follow the parameter order that OnBeginVOL_GetPrijedlogKonta reads.
            MyBase.InvokeAsync(Me.onBeginVOL_GetPrijedlogKontaDelegate, New Object() {FirmaID, KontoObPIO, KontoTrPIO, KontoObNEZ, KontoTrNEZ, KontoObTO, KontoTrTO, KontoObPR, KontoTrPR}, Me.onEndVOL_GetPrijedlogKontaDelegate, Me.onVOL_GetPrijedlogKontaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. sMessage is ByRef, so the caller's variable receives whatever the channel
        ''' writes back into it.
        ''' </summary>
        Public Sub VOL_FinNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String) Implements LineWin.SolreRel.ISolreRel.VOL_FinNalog
            MyBase.Channel.VOL_FinNalog(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage)
        End Sub
        
        ''' <summary>
        ''' Begin half of VOL_FinNalog. The ByRef sMessage here does not deliver the reply; only
        ''' EndVOL_FinNalog does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVOL_FinNalog(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_FinNalog
            Return MyBase.Channel.BeginVOL_FinNalog(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills sMessage from the completed call identified by result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndVOL_FinNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndVOL_FinNalog
            MyBase.Channel.EndVOL_FinNalog(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' Reads the six boxed values by fixed index. For example, VOL_FinNalogAsync("A", 7, ...)
        ''' stores 7 as a boxed Integer at index 1, and CType recovers 7 here.
        ''' </summary>
        Private Function OnBeginVOL_FinNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim VN As String = CType(inValues(2),String)
            ' Datnalog travels boxed in the Object array. The Date value is unboxed here in the
            ' position VOL_FinNalogAsync put it in, index 3.
            Dim Datnalog As Date = CType(inValues(3),Date)
            Dim Jezik As String = CType(inValues(4),String)
            ' sMessage is sent as an input. Its value after Begin is discarded together with this
            ' local.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginVOL_FinNalog(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array, so sMessage is Results(0) for the completed handler.
        ''' </summary>
        Private Function OnEndVOL_FinNalog(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is overwritten by EndVOL_FinNalog through its ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Me.EndVOL_FinNalog(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        ''' <summary>
        ''' Raises VOL_FinNalogCompleted only when a handler is attached. Otherwise the results are
        ''' dropped.
        ''' </summary>
        Private Sub OnVOL_FinNalogCompleted(ByVal state As Object)
            If (Not (Me.VOL_FinNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_FinNalogCompleted(Me, New VOL_FinNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the next overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub VOL_FinNalogAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal sMessage As String)
            Me.VOL_FinNalogAsync(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument order in the array is FirmaID, ZagID, VN, Datnalog, Jezik, sMessage, at indexes
        ''' 0 to 5. OnBeginVOL_FinNalog reads exactly those positions.
        ''' </summary>
        Public Overloads Sub VOL_FinNalogAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVOL_FinNalogDelegate Is Nothing) Then
                Me.onBeginVOL_FinNalogDelegate = AddressOf Me.OnBeginVOL_FinNalog
            End If
            If (Me.onEndVOL_FinNalogDelegate Is Nothing) Then
                Me.onEndVOL_FinNalogDelegate = AddressOf Me.OnEndVOL_FinNalog
            End If
            If (Me.onVOL_FinNalogCompletedDelegate Is Nothing) Then
                Me.onVOL_FinNalogCompletedDelegate = AddressOf Me.OnVOL_FinNalogCompleted
            End If
            ' ZagID and Datnalog are value types and are boxed into the Object array here.
            ' OnBeginVOL_FinNalog unboxes them with CType.
            MyBase.InvokeAsync(Me.onBeginVOL_FinNalogDelegate, New Object() {FirmaID, ZagID, VN, Datnalog, Jezik, sMessage}, Me.onEndVOL_FinNalogDelegate, Me.onVOL_FinNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameters as VOL_FinNalog, but it forwards to the channel's VOL_FinNalog_PelriTec
        ''' operation. The caller chooses the variant by which method it calls.
        ''' </summary>
        Public Sub VOL_FinNalog_PelriTec(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String) Implements LineWin.SolreRel.ISolreRel.VOL_FinNalog_PelriTec
            MyBase.Channel.VOL_FinNalog_PelriTec(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage)
        End Sub
        
        ''' <summary>
        ''' Begin half of VOL_FinNalog_PelriTec. The reply's sMessage is read later through
        ''' EndVOL_FinNalog_PelriTec.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVOL_FinNalog_PelriTec(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_FinNalog_PelriTec
            Return MyBase.Channel.BeginVOL_FinNalog_PelriTec(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginVOL_FinNalog_PelriTec and writes the reply into
        ''' sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndVOL_FinNalog_PelriTec(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndVOL_FinNalog_PelriTec
            MyBase.Channel.EndVOL_FinNalog_PelriTec(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' Uses the same six-slot layout as OnBeginVOL_FinNalog, so an array built for one variant
        ''' would unpack correctly in the other.
        ''' </summary>
        Private Function OnBeginVOL_FinNalog_PelriTec(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim VN As String = CType(inValues(2),String)
            Dim Datnalog As Date = CType(inValues(3),Date)
            Dim Jezik As String = CType(inValues(4),String)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginVOL_FinNalog_PelriTec(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ByRef output as Results(0).
        ''' </summary>
        Private Function OnEndVOL_FinNalog_PelriTec(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Me.EndVOL_FinNalog_PelriTec(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        ''' <summary>
        ''' Converts the generic completion args into VOL_FinNalog_PelriTecCompletedEventArgs, but
        ''' only when a handler exists.
        ''' </summary>
        Private Sub OnVOL_FinNalog_PelriTecCompleted(ByVal state As Object)
            If (Not (Me.VOL_FinNalog_PelriTecCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_FinNalog_PelriTecCompleted(Me, New VOL_FinNalog_PelriTecCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub VOL_FinNalog_PelriTecAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal sMessage As String)
            Me.VOL_FinNalog_PelriTecAsync(FirmaID, ZagID, VN, Datnalog, Jezik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order must match the six indexes read in OnBeginVOL_FinNalog_PelriTec.
        ''' </summary>
        Public Overloads Sub VOL_FinNalog_PelriTecAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            ' Lazily creates and caches the begin, end and completed delegates, the same as the
            ' other Async methods.
            If (Me.onBeginVOL_FinNalog_PelriTecDelegate Is Nothing) Then
                Me.onBeginVOL_FinNalog_PelriTecDelegate = AddressOf Me.OnBeginVOL_FinNalog_PelriTec
            End If
            If (Me.onEndVOL_FinNalog_PelriTecDelegate Is Nothing) Then
                Me.onEndVOL_FinNalog_PelriTecDelegate = AddressOf Me.OnEndVOL_FinNalog_PelriTec
            End If
            If (Me.onVOL_FinNalog_PelriTecCompletedDelegate Is Nothing) Then
                Me.onVOL_FinNalog_PelriTecCompletedDelegate = AddressOf Me.OnVOL_FinNalog_PelriTecCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVOL_FinNalog_PelriTecDelegate, New Object() {FirmaID, ZagID, VN, Datnalog, Jezik, sMessage}, Me.onEndVOL_FinNalog_PelriTecDelegate, Me.onVOL_FinNalog_PelriTecCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same as VOL_FinNalog_PelriTec plus PrelazniKonto, which is placed before the ByRef
        ''' sMessage.
        ''' </summary>
        Public Sub VOL_FinNalog_PelriTec_Prijenos(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal PrelazniKonto As String, ByRef sMessage As String) Implements LineWin.SolreRel.ISolreRel.VOL_FinNalog_PelriTec_Prijenos
            ' PrelazniKonto is ByVal and sent only. sMessage is the only value the channel can
            ' write back to the caller.
            MyBase.Channel.VOL_FinNalog_PelriTec_Prijenos(FirmaID, ZagID, VN, Datnalog, Jezik, PrelazniKonto, sMessage)
        End Sub
        
        ''' <summary>
        ''' Begin half of the transfer variant. It takes seven operation arguments before callback
        ''' and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVOL_FinNalog_PelriTec_Prijenos(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal PrelazniKonto As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_FinNalog_PelriTec_Prijenos
            Return MyBase.Channel.BeginVOL_FinNalog_PelriTec_Prijenos(FirmaID, ZagID, VN, Datnalog, Jezik, PrelazniKonto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The end half still has only sMessage as output. PrelazniKonto is not returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndVOL_FinNalog_PelriTec_Prijenos(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndVOL_FinNalog_PelriTec_Prijenos
            MyBase.Channel.EndVOL_FinNalog_PelriTec_Prijenos(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' PrelazniKonto is at index 5 and sMessage at index 6, one place later than in the other
        ''' FinNalog variants. Both are strings, so if the array built in
        ''' VOL_FinNalog_PelriTec_PrijenosAsync got out of step, the transfer account and the
        ''' message would be swapped silently with no cast error.
        ''' </summary>
        Private Function OnBeginVOL_FinNalog_PelriTec_Prijenos(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0 to 4 match the other FinNalog variants; only the last two slots differ.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim VN As String = CType(inValues(2),String)
            Dim Datnalog As Date = CType(inValues(3),Date)
            Dim Jezik As String = CType(inValues(4),String)
            Dim PrelazniKonto As String = CType(inValues(5),String)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginVOL_FinNalog_PelriTec_Prijenos(FirmaID, ZagID, VN, Datnalog, Jezik, PrelazniKonto, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns sMessage as Results(0). PrelazniKonto is not echoed back to the event.
        ''' </summary>
        Private Function OnEndVOL_FinNalog_PelriTec_Prijenos(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Me.EndVOL_FinNalog_PelriTec_Prijenos(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        ''' <summary>
        ''' Raises VOL_FinNalog_PelriTec_PrijenosCompleted with Results, Error, Cancelled and
        ''' UserState copied from the generic args.
        ''' </summary>
        Private Sub OnVOL_FinNalog_PelriTec_PrijenosCompleted(ByVal state As Object)
            If (Not (Me.VOL_FinNalog_PelriTec_PrijenosCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent VOL_FinNalog_PelriTec_PrijenosCompleted(Me, New VOL_FinNalog_PelriTec_PrijenosCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven-argument overload. It supplies Nothing as userState and otherwise behaves like the
        ''' eight-argument one.
        ''' </summary>
        Public Overloads Sub VOL_FinNalog_PelriTec_PrijenosAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal PrelazniKonto As String, ByVal sMessage As String)
            Me.VOL_FinNalog_PelriTec_PrijenosAsync(FirmaID, ZagID, VN, Datnalog, Jezik, PrelazniKonto, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' PrelazniKonto must stay at index 5 and sMessage at index 6 to match
        ''' OnBeginVOL_FinNalog_PelriTec_Prijenos.
        ''' </summary>
        Public Overloads Sub VOL_FinNalog_PelriTec_PrijenosAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VN As String, ByVal Datnalog As Date, ByVal Jezik As String, ByVal PrelazniKonto As String, ByVal sMessage As String, ByVal userState As Object)
            ' The cached delegates are per client instance, so separate client objects each build
            ' their own on first use.
            If (Me.onBeginVOL_FinNalog_PelriTec_PrijenosDelegate Is Nothing) Then
                Me.onBeginVOL_FinNalog_PelriTec_PrijenosDelegate = AddressOf Me.OnBeginVOL_FinNalog_PelriTec_Prijenos
            End If
            If (Me.onEndVOL_FinNalog_PelriTec_PrijenosDelegate Is Nothing) Then
                Me.onEndVOL_FinNalog_PelriTec_PrijenosDelegate = AddressOf Me.OnEndVOL_FinNalog_PelriTec_Prijenos
            End If
            If (Me.onVOL_FinNalog_PelriTec_PrijenosCompletedDelegate Is Nothing) Then
                Me.onVOL_FinNalog_PelriTec_PrijenosCompletedDelegate = AddressOf Me.OnVOL_FinNalog_PelriTec_PrijenosCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVOL_FinNalog_PelriTec_PrijenosDelegate, New Object() {FirmaID, ZagID, VN, Datnalog, Jezik, PrelazniKonto, sMessage}, Me.onEndVOL_FinNalog_PelriTec_PrijenosDelegate, Me.onVOL_FinNalog_PelriTec_PrijenosCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. NizZaBrisanje is passed as a single string and ZaZagID as an Integer; any
        ''' reply text comes back through the ByRef sMessage.
        ''' </summary>
        Public Sub BrisiMultiStavke(ByVal FirmaID As String, ByVal NizZaBrisanje As String, ByVal ZaZagID As Integer, ByRef sMessage As String) Implements LineWin.SolreRel.ISolreRel.BrisiMultiStavke
            MyBase.Channel.BrisiMultiStavke(FirmaID, NizZaBrisanje, ZaZagID, sMessage)
        End Sub
        
        ''' <summary>
        ''' Begin half of BrisiMultiStavke. The result is collected only through
        ''' EndBrisiMultiStavke.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisiMultiStavke(ByVal FirmaID As String, ByVal NizZaBrisanje As String, ByVal ZaZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginBrisiMultiStavke
            Return MyBase.Channel.BeginBrisiMultiStavke(FirmaID, NizZaBrisanje, ZaZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the reply of the completed call into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndBrisiMultiStavke(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.SolreRel.ISolreRel.EndBrisiMultiStavke
            MyBase.Channel.EndBrisiMultiStavke(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' Four-slot layout: FirmaID at 0, NizZaBrisanje at 1, ZaZagID at 2, sMessage at 3.
        ''' </summary>
        Private Function OnBeginBrisiMultiStavke(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizZaBrisanje As String = CType(inValues(1),String)
            ' With Option Strict Off, CType from Object uses runtime conversion. A boxed Integer
            ' at index 2 converts directly, and a different numeric type there would also convert
            ' rather than fail.
            Dim ZaZagID As Integer = CType(inValues(2),Integer)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginBrisiMultiStavke(FirmaID, NizZaBrisanje, ZaZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces Results with sMessage at index 0.
        ''' </summary>
        Private Function OnEndBrisiMultiStavke(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Me.EndBrisiMultiStavke(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        ''' <summary>
        ''' Skips creating event args when nobody listens to BrisiMultiStavkeCompleted.
        ''' </summary>
        Private Sub OnBrisiMultiStavkeCompleted(ByVal state As Object)
            If (Not (Me.BrisiMultiStavkeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiMultiStavkeCompleted(Me, New BrisiMultiStavkeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub BrisiMultiStavkeAsync(ByVal FirmaID As String, ByVal NizZaBrisanje As String, ByVal ZaZagID As Integer, ByVal sMessage As String)
            Me.BrisiMultiStavkeAsync(FirmaID, NizZaBrisanje, ZaZagID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the begin, end and completed delegates on first use and then starts the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Overloads Sub BrisiMultiStavkeAsync(ByVal FirmaID As String, ByVal NizZaBrisanje As String, ByVal ZaZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBrisiMultiStavkeDelegate Is Nothing) Then
                Me.onBeginBrisiMultiStavkeDelegate = AddressOf Me.OnBeginBrisiMultiStavke
            End If
            If (Me.onEndBrisiMultiStavkeDelegate Is Nothing) Then
                Me.onEndBrisiMultiStavkeDelegate = AddressOf Me.OnEndBrisiMultiStavke
            End If
            If (Me.onBrisiMultiStavkeCompletedDelegate Is Nothing) Then
                Me.onBrisiMultiStavkeCompletedDelegate = AddressOf Me.OnBrisiMultiStavkeCompleted
            End If
            ' The array order here is the one OnBeginBrisiMultiStavke reads. Swapping
            ' NizZaBrisanje and sMessage would not raise a cast error, because both are strings.
            MyBase.InvokeAsync(Me.onBeginBrisiMultiStavkeDelegate, New Object() {FirmaID, NizZaBrisanje, ZaZagID, sMessage}, Me.onEndBrisiMultiStavkeDelegate, Me.onBrisiMultiStavkeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the channel's Byte array directly and fills sMessage through ByRef.
        ''' </summary>
        Public Function Statistika_UgovoriOD(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Statistika_UgovoriOD
            Return MyBase.Channel.Statistika_UgovoriOD(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half. The Byte array is available only from EndStatistika_UgovoriOD.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_UgovoriOD(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginStatistika_UgovoriOD
            Return MyBase.Channel.BeginStatistika_UgovoriOD(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Byte array and writes sMessage from the completed call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_UgovoriOD(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndStatistika_UgovoriOD
            Return MyBase.Channel.EndStatistika_UgovoriOD(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Two-slot layout: FirmaID at index 0, sMessage at index 1.
        ''' </summary>
        Private Function OnBeginStatistika_UgovoriOD(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginStatistika_UgovoriOD(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the FinNalog variants, this operation has both a ByRef output and a return value,
        ''' so the Results array has two entries.
        ''' </summary>
        Private Function OnEndStatistika_UgovoriOD(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' Calling End both returns the Byte array and fills sMessage, so both results come
            ' from one call on the same IAsyncResult.
            Dim retVal As Byte() = Me.EndStatistika_UgovoriOD(sMessage, result)
            ' The order puts sMessage at Results(0) and the Byte array at Results(1). Anything
            ' reading the event args must take the bytes from index 1, not index 0.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Statistika_UgovoriODCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnStatistika_UgovoriODCompleted(ByVal state As Object)
            If (Not (Me.Statistika_UgovoriODCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_UgovoriODCompleted(Me, New Statistika_UgovoriODCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub Statistika_UgovoriODAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Statistika_UgovoriODAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, keyed to the Statistika_UgovoriOD
        ''' fields.
        ''' </summary>
        Public Overloads Sub Statistika_UgovoriODAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginStatistika_UgovoriODDelegate Is Nothing) Then
                Me.onBeginStatistika_UgovoriODDelegate = AddressOf Me.OnBeginStatistika_UgovoriOD
            End If
            If (Me.onEndStatistika_UgovoriODDelegate Is Nothing) Then
                Me.onEndStatistika_UgovoriODDelegate = AddressOf Me.OnEndStatistika_UgovoriOD
            End If
            If (Me.onStatistika_UgovoriODCompletedDelegate Is Nothing) Then
                Me.onStatistika_UgovoriODCompletedDelegate = AddressOf Me.OnStatistika_UgovoriODCompleted
            End If
            ' The sMessage passed here is only the value sent out. The reply's sMessage arrives as
            ' Results(0) in the completed event.
            MyBase.InvokeAsync(Me.onBeginStatistika_UgovoriODDelegate, New Object() {FirmaID, sMessage}, Me.onEndStatistika_UgovoriODDelegate, Me.onStatistika_UgovoriODCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the channel's DataSet. PeriodDO is passed as an Integer and
        ''' Aktivni as a Short, and sMessage is filled through ByRef.
        ''' </summary>
        Public Function ObustaveGod_Izvjestaj(ByVal FirmaID As String, ByVal PeriodDO As Integer, ByVal Aktivni As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.ObustaveGod_Izvjestaj
            Return MyBase.Channel.ObustaveGod_Izvjestaj(FirmaID, PeriodDO, Aktivni, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of ObustaveGod_Izvjestaj. The DataSet is returned only by
        ''' EndObustaveGod_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObustaveGod_Izvjestaj(ByVal FirmaID As String, ByVal PeriodDO As Integer, ByVal Aktivni As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginObustaveGod_Izvjestaj
            Return MyBase.Channel.BeginObustaveGod_Izvjestaj(FirmaID, PeriodDO, Aktivni, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and writes sMessage for the call identified by result, which must
        ''' come from BeginObustaveGod_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObustaveGod_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndObustaveGod_Izvjestaj
            Return MyBase.Channel.EndObustaveGod_Izvjestaj(sMessage, result)
        End Function
    End Class
End Namespace
