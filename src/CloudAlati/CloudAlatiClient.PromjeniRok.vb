' Exposes a set of remote service operations through a WCF client proxy, in up to three shapes per
' operation: a blocking call that forwards to the channel, a Begin/End pair that forwards to the
' channel's asynchronous methods, and an event-based XxxAsync call. The event-based path runs
' through ClientBase.InvokeAsync. The public Async method packs its arguments into an object
' array, and a private OnBegin method unpacks that array by position and calls Begin. A private
' OnEnd method then calls End and packs any ByRef results ahead of the return value, and a private
' OnCompleted method wraps that array in a typed event-args object and raises the matching
' Completed event. The cached per-operation delegate fields are the only state these methods
' share. Array positions must agree between each Async method and its OnBegin, and between each
' OnEnd and whatever reads the event's Results.
Option Strict On
Option Explicit On


Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati

        
        ''' <summary>
        ''' Completion callback for EMI_GetUserObrJedAsync. ClientBase posts it through the
        ''' synchronization context captured when InvokeAsync was called, so in a UI application
        ''' handlers run on the thread that started the call. When no handler is attached, the cast
        ''' and the event-args allocation are skipped, and the finished call's results and any error
        ''' are dropped without notice.
        ''' </summary>
        Private Sub OnEMI_GetUserObrJedCompleted(ByVal state As Object)
            If (Not (Me.EMI_GetUserObrJedCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged from the
                ' args object that ClientBase built after running the end delegate.
                RaiseEvent EMI_GetUserObrJedCompleted(Me, New EMI_GetUserObrJedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with a Nothing userState. When several such calls are in flight, their
        ''' Completed events therefore cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub EMI_GetUserObrJedAsync(ByVal FirmaID As String, ByVal UserID As System.Guid)
            Me.EMI_GetUserObrJedAsync(FirmaID, UserID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Returns before the service answers, and the outcome arrives only through
        ''' EMI_GetUserObrJedCompleted. The three delegates are created on the first call and kept
        ''' in fields, so every later call on this client instance reuses the same delegate objects
        ''' instead of allocating new ones.
        ''' </summary>
        Public Overloads Sub EMI_GetUserObrJedAsync(ByVal FirmaID As String, ByVal UserID As System.Guid, ByVal userState As Object)
            If (Me.onBeginEMI_GetUserObrJedDelegate Is Nothing) Then
                Me.onBeginEMI_GetUserObrJedDelegate = AddressOf Me.OnBeginEMI_GetUserObrJed
            End If
            If (Me.onEndEMI_GetUserObrJedDelegate Is Nothing) Then
                Me.onEndEMI_GetUserObrJedDelegate = AddressOf Me.OnEndEMI_GetUserObrJed
            End If
            If (Me.onEMI_GetUserObrJedCompletedDelegate Is Nothing) Then
                Me.onEMI_GetUserObrJedCompletedDelegate = AddressOf Me.OnEMI_GetUserObrJedCompleted
            End If
            ' The begin delegate receives this array as inValues, with FirmaID at index 0 and
            ' UserID, boxed as a Guid, at index 1. The userState is carried through to the
            ' completed event's UserState as given.
            MyBase.InvokeAsync(Me.onBeginEMI_GetUserObrJedDelegate, New Object() {FirmaID, UserID}, Me.onEndEMI_GetUserObrJedDelegate, Me.onEMI_GetUserObrJedCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies. Because iCount is ByRef, the value the caller passes
        ''' is sent to the service and, after return, the caller's variable holds the count the
        ''' channel wrote back. That count is separate from the String return value.
        ''' </summary>
        Public Function PromjeniRok(ByVal FirmaID As String, ByVal Sifra As String, ByVal IzRoka As String, ByVal uRok As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdBroj As String, ByVal DoBroj As String, ByRef iCount As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.PromjeniRok
            Return MyBase.Channel.PromjeniRok(FirmaID, Sifra, IzRoka, uRok, SkladID, OdDatuma, DoDatuma, OdBroj, DoBroj, iCount)
        End Function
        
        ''' <summary>
        ''' EditorBrowsableState.Advanced only hides this Begin/End pair from default IntelliSense
        ''' listings. The pair is still public, and OnBeginPromjeniRok and OnEndPromjeniRok call it.
        ''' The count sent is iCount's current value here, and the count that comes back is read
        ''' through EndPromjeniRok's ByRef iCount.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPromjeniRok(ByVal FirmaID As String, ByVal Sifra As String, ByVal IzRoka As String, ByVal uRok As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdBroj As String, ByVal DoBroj As String, ByRef iCount As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginPromjeniRok
            Return MyBase.Channel.BeginPromjeniRok(FirmaID, Sifra, IzRoka, uRok, SkladID, OdDatuma, DoDatuma, OdBroj, DoBroj, iCount, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by BeginPromjeniRok for the same call. iCount
        ''' receives the count from the reply, and the String result is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPromjeniRok(ByRef iCount As Integer, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndPromjeniRok
            Return MyBase.Channel.EndPromjeniRok(iCount, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the ten values PromjeniRokAsync placed in inValues, in the same order, and
        ''' starts the channel call. VB conversion turns a Nothing entry into 0 for SkladID and
        ''' iCount, and into the default Date for OdDatuma and DoDatuma. Because iCount here is a
        ''' local, anything Begin writes back to it is discarded, and the count the caller finally
        ''' sees comes from OnEndPromjeniRok.
        ''' </summary>
        Private Function OnBeginPromjeniRok(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim IzRoka As String = CType(inValues(2),String)
            Dim uRok As String = CType(inValues(3),String)
            ' For example, PromjeniRokAsync with SkladID 3 stores a boxed 3 at index 4, and this
            ' CType unboxes it back to the Integer 3.
            Dim SkladID As Integer = CType(inValues(4),Integer)
            Dim OdDatuma As Date = CType(inValues(5),Date)
            Dim DoDatuma As Date = CType(inValues(6),Date)
            Dim OdBroj As String = CType(inValues(7),String)
            Dim DoBroj As String = CType(inValues(8),String)
            ' Index 9 is the last entry, so adding a parameter to the operation means extending
            ' the array in PromjeniRokAsync and this unpacking together.
            Dim iCount As Integer = CType(inValues(9),Integer)
            Return Me.BeginPromjeniRok(FirmaID, Sifra, IzRoka, uRok, SkladID, OdDatuma, DoDatuma, OdBroj, DoBroj, iCount, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' ClientBase calls this once the channel call has finished. If EndPromjeniRok throws, for
        ''' instance on a service fault, InvokeAsync reports the exception as Error in the completed
        ''' event instead of throwing it to the code that started the call.
        ''' </summary>
        Private Function OnEndPromjeniRok(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of Integer) gives 0, a placeholder that
            ' EndPromjeniRok overwrites through its ByRef parameter before the value is read.
            Dim iCount As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPromjeniRok(iCount, result)
            ' Out values come before the return value. If the reply carries a count of 12, Results
            ' becomes {12, retVal}, so Results(0) is the count and Results(1) is the String, and
            ' any reader of Results must use these positions.
            Return New Object() {iCount, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PromjeniRokCompleted only when a handler is attached. Otherwise the count and
        ''' String result of the finished call are lost.
        ''' </summary>
        Private Sub OnPromjeniRokCompleted(ByVal state As Object)
            If (Not (Me.PromjeniRokCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent PromjeniRokCompleted(Me, New PromjeniRokCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' iCount is ByVal in both Async overloads, so it sets the count sent to the service but
        ''' cannot hand one back. The returned count is read from the Completed event's results at
        ''' index 0.
        ''' </summary>
        Public Overloads Sub PromjeniRokAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal IzRoka As String, ByVal uRok As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdBroj As String, ByVal DoBroj As String, ByVal iCount As Integer)
            Me.PromjeniRokAsync(FirmaID, Sifra, IzRoka, uRok, SkladID, OdDatuma, DoDatuma, OdBroj, DoBroj, iCount, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub PromjeniRokAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal IzRoka As String, ByVal uRok As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal OdBroj As String, ByVal DoBroj As String, ByVal iCount As Integer, ByVal userState As Object)
            If (Me.onBeginPromjeniRokDelegate Is Nothing) Then
                Me.onBeginPromjeniRokDelegate = AddressOf Me.OnBeginPromjeniRok
            End If
            If (Me.onEndPromjeniRokDelegate Is Nothing) Then
                Me.onEndPromjeniRokDelegate = AddressOf Me.OnEndPromjeniRok
            End If
            If (Me.onPromjeniRokCompletedDelegate Is Nothing) Then
                Me.onPromjeniRokCompletedDelegate = AddressOf Me.OnPromjeniRokCompleted
            End If
            ' OnBeginPromjeniRok reads this array by position. The two Integers sit at indexes 4
            ' and 9, the two Dates at 5 and 6, and the six strings at 0 to 3 and 7 to 8. Swapping
            ' any two of the strings, or the two dates, still compiles and runs.
            MyBase.InvokeAsync(Me.onBeginPromjeniRokDelegate, New Object() {FirmaID, Sifra, IzRoka, uRok, SkladID, OdDatuma, DoDatuma, OdBroj, DoBroj, iCount}, Me.onEndPromjeniRokDelegate, Me.onPromjeniRokCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends two DataSets, a file name and the warehouse id to the service and blocks for the
        ''' reply. FriedlyPoruka is ByRef, so its incoming value is sent, and after return it holds
        ''' the message from the reply, separate from the String return value.
        ''' </summary>
        Public Function QUAREMEX_Procesiraj(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal DSNP As System.Data.DataSet, ByRef FriedlyPoruka As String) As String Implements LineWin.CloudAlati.ICloudAlati.QUAREMEX_Procesiraj
            Return MyBase.Channel.QUAREMEX_Procesiraj(FirmaID, SkladID, DS, ExcelFileName, DSNP, FriedlyPoruka)
        End Function
        
        ''' <summary>
        ''' As with BeginPromjeniRok, the ByRef FriedlyPoruka on the Begin side only supplies the
        ''' outgoing value. OnBeginQUAREMEX_Procesiraj passes a local here, and the returned message
        ''' is read through EndQUAREMEX_Procesiraj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginQUAREMEX_Procesiraj(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal DSNP As System.Data.DataSet, ByRef FriedlyPoruka As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginQUAREMEX_Procesiraj
            Return MyBase.Channel.BeginQUAREMEX_Procesiraj(FirmaID, SkladID, DS, ExcelFileName, DSNP, FriedlyPoruka, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndQUAREMEX_Procesiraj(ByRef FriedlyPoruka As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndQUAREMEX_Procesiraj
            Return MyBase.Channel.EndQUAREMEX_Procesiraj(FriedlyPoruka, result)
        End Function
        
        ''' <summary>
        ''' Mirrors the order of the array built in QUAREMEX_ProcesirajAsync. CType to DataSet is a
        ''' reference conversion, so a Nothing entry arrives as Nothing, while a non-DataSet object
        ''' at index 2 or 4 throws InvalidCastException before any call goes out.
        ''' </summary>
        Private Function OnBeginQUAREMEX_Procesiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SkladID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim ExcelFileName As String = CType(inValues(3),String)
            Dim DSNP As System.Data.DataSet = CType(inValues(4),System.Data.DataSet)
            ' The incoming FriedlyPoruka is the value given to QUAREMEX_ProcesirajAsync. After
            ' this call returns, the local is not read again.
            Dim FriedlyPoruka As String = CType(inValues(5),String)
            Return Me.BeginQUAREMEX_Procesiraj(FirmaID, SkladID, DS, ExcelFileName, DSNP, FriedlyPoruka, callback, asyncState)
        End Function
        
        Private Function OnEndQUAREMEX_Procesiraj(ByVal result As System.IAsyncResult) As Object()
            ' The String default is Nothing. It only satisfies definite assignment, because
            ' EndQUAREMEX_Procesiraj writes the service's message into it.
            Dim FriedlyPoruka As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndQUAREMEX_Procesiraj(FriedlyPoruka, result)
            ' FriedlyPoruka goes first and retVal last, the same order rule as the other out-value
            ' calls. QUAREMEX_ProcesirajCompletedEventArgs receives this array as Results.
            Return New Object() {FriedlyPoruka, retVal}
        End Function
        
        ''' <summary>
        ''' If the end step threw, OnEndQUAREMEX_Procesiraj never reached its return, so no Results
        ''' array exists. Handlers should check Error and Cancelled before reading the result.
        ''' </summary>
        Private Sub OnQUAREMEX_ProcesirajCompleted(ByVal state As Object)
            If (Not (Me.QUAREMEX_ProcesirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent QUAREMEX_ProcesirajCompleted(Me, New QUAREMEX_ProcesirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both Async overloads take FriedlyPoruka ByVal, so the caller's variable is never
        ''' updated. The returned message exists only in the Completed event's results at index 0,
        ''' with the String return value at index 1.
        ''' </summary>
        Public Overloads Sub QUAREMEX_ProcesirajAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal DSNP As System.Data.DataSet, ByVal FriedlyPoruka As String)
            Me.QUAREMEX_ProcesirajAsync(FirmaID, SkladID, DS, ExcelFileName, DSNP, FriedlyPoruka, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub QUAREMEX_ProcesirajAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal DSNP As System.Data.DataSet, ByVal FriedlyPoruka As String, ByVal userState As Object)
            If (Me.onBeginQUAREMEX_ProcesirajDelegate Is Nothing) Then
                Me.onBeginQUAREMEX_ProcesirajDelegate = AddressOf Me.OnBeginQUAREMEX_Procesiraj
            End If
            If (Me.onEndQUAREMEX_ProcesirajDelegate Is Nothing) Then
                Me.onEndQUAREMEX_ProcesirajDelegate = AddressOf Me.OnEndQUAREMEX_Procesiraj
            End If
            If (Me.onQUAREMEX_ProcesirajCompletedDelegate Is Nothing) Then
                Me.onQUAREMEX_ProcesirajCompletedDelegate = AddressOf Me.OnQUAREMEX_ProcesirajCompleted
            End If
            ' OnBeginQUAREMEX_Procesiraj reads this array by position: SkladID at index 1 is unboxed
            ' as Integer, and DS and DSNP sit at indexes 2 and 4. The two DataSets share a type,
            ' as do the three strings, so a swapped position still compiles and runs.
            MyBase.InvokeAsync(Me.onBeginQUAREMEX_ProcesirajDelegate, New Object() {FirmaID, SkladID, DS, ExcelFileName, DSNP, FriedlyPoruka}, Me.onEndQUAREMEX_ProcesirajDelegate, Me.onQUAREMEX_ProcesirajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This has the same ByRef message handling as QUAREMEX_Procesiraj, but takes no SkladID and no
        ''' second DataSet.
        ''' </summary>
        Public Function ZENDELOR_Procesiraj(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByRef FriedlyPoruka As String) As String Implements LineWin.CloudAlati.ICloudAlati.ZENDELOR_Procesiraj
            ' Forwards the ByRef FriedlyPoruka straight to the channel, so the caller's own
            ' variable is the one that receives the message from the reply.
            Return MyBase.Channel.ZENDELOR_Procesiraj(FirmaID, DS, ExcelFileName, FriedlyPoruka)
        End Function
        
        ''' <summary>
        ''' Same Begin/End split as the other operations: the outgoing message is taken here, and
        ''' the returned message is read in EndZENDELOR_Procesiraj. The caller must pass the
        ''' IAsyncResult from this call to that End method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZENDELOR_Procesiraj(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByRef FriedlyPoruka As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginZENDELOR_Procesiraj
            Return MyBase.Channel.BeginZENDELOR_Procesiraj(FirmaID, DS, ExcelFileName, FriedlyPoruka, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZENDELOR_Procesiraj(ByRef FriedlyPoruka As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndZENDELOR_Procesiraj
            Return MyBase.Channel.EndZENDELOR_Procesiraj(FriedlyPoruka, result)
        End Function
        
        ''' <summary>
        ''' Unpacks four entries, FirmaID, DS, ExcelFileName and FriedlyPoruka. ExcelFileName and
        ''' FriedlyPoruka are both strings, so reversing them here or in ZENDELOR_ProcesirajAsync
        ''' goes unnoticed by both the compiler and the runtime.
        ''' </summary>
        Private Function OnBeginZENDELOR_Procesiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim ExcelFileName As String = CType(inValues(2),String)
            Dim FriedlyPoruka As String = CType(inValues(3),String)
            Return Me.BeginZENDELOR_Procesiraj(FirmaID, DS, ExcelFileName, FriedlyPoruka, callback, asyncState)
        End Function
        
        Private Function OnEndZENDELOR_Procesiraj(ByVal result As System.IAsyncResult) As Object()
            ' The placeholder Nothing is overwritten by EndZENDELOR_Procesiraj before it is read.
            Dim FriedlyPoruka As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndZENDELOR_Procesiraj(FriedlyPoruka, result)
            ' FriedlyPoruka goes first and retVal last. ZENDELOR_ProcesirajCompletedEventArgs
            ' receives this array as Results, so both sides must keep the same order.
            Return New Object() {FriedlyPoruka, retVal}
        End Function
        
        ''' <summary>
        ''' Skips all work when no ZENDELOR_ProcesirajCompleted handler is attached. Otherwise it
        ''' forwards the results array built by OnEndZENDELOR_Procesiraj together with Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Private Sub OnZENDELOR_ProcesirajCompleted(ByVal state As Object)
            If (Not (Me.ZENDELOR_ProcesirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent ZENDELOR_ProcesirajCompleted(Me, New ZENDELOR_ProcesirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FriedlyPoruka is ByVal here. The message the service returns reaches the caller only
        ''' through the ZENDELOR_ProcesirajCompleted event.
        ''' </summary>
        Public Overloads Sub ZENDELOR_ProcesirajAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal FriedlyPoruka As String)
            Me.ZENDELOR_ProcesirajAsync(FirmaID, DS, ExcelFileName, FriedlyPoruka, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Nothing happens on the calling thread beyond caching the delegates and handing off to
        ''' InvokeAsync. The service call proceeds through BeginZENDELOR_Procesiraj, and the result
        ''' returns through the Completed event.
        ''' </summary>
        Public Overloads Sub ZENDELOR_ProcesirajAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ExcelFileName As String, ByVal FriedlyPoruka As String, ByVal userState As Object)
            If (Me.onBeginZENDELOR_ProcesirajDelegate Is Nothing) Then
                Me.onBeginZENDELOR_ProcesirajDelegate = AddressOf Me.OnBeginZENDELOR_Procesiraj
            End If
            If (Me.onEndZENDELOR_ProcesirajDelegate Is Nothing) Then
                Me.onEndZENDELOR_ProcesirajDelegate = AddressOf Me.OnEndZENDELOR_Procesiraj
            End If
            If (Me.onZENDELOR_ProcesirajCompletedDelegate Is Nothing) Then
                Me.onZENDELOR_ProcesirajCompletedDelegate = AddressOf Me.OnZENDELOR_ProcesirajCompleted
            End If
            ' The positions here must match OnBeginZENDELOR_Procesiraj: DS is at index 1 and
            ' FriedlyPoruka at index 3.
            MyBase.InvokeAsync(Me.onBeginZENDELOR_ProcesirajDelegate, New Object() {FirmaID, DS, ExcelFileName, FriedlyPoruka}, Me.onEndZENDELOR_ProcesirajDelegate, Me.onZENDELOR_ProcesirajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes FirmaID, Datum and Jezik to the channel and returns the DataSet from the reply.
        ''' This operation has no ByRef values, so its async path carries only the return value.
        ''' </summary>
        Public Function ROK_DnevnaKontrola(ByVal FirmaID As String, ByVal Datum As Date, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.ROK_DnevnaKontrola
            Return MyBase.Channel.ROK_DnevnaKontrola(FirmaID, Datum, Jezik)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginROK_DnevnaKontrola(ByVal FirmaID As String, ByVal Datum As Date, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginROK_DnevnaKontrola
            Return MyBase.Channel.BeginROK_DnevnaKontrola(FirmaID, Datum, Jezik, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndROK_DnevnaKontrola(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndROK_DnevnaKontrola
            Return MyBase.Channel.EndROK_DnevnaKontrola(result)
        End Function
        
        ''' <summary>
        ''' Datum at index 1 is converted back to Date, and a Nothing entry there would become the
        ''' default Date rather than fail.
        ''' </summary>
        Private Function OnBeginROK_DnevnaKontrola(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim Jezik As String = CType(inValues(2),String)
            Return Me.BeginROK_DnevnaKontrola(FirmaID, Datum, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no out values, Results has exactly one element, and Results(0) is the DataSet.
        ''' </summary>
        Private Function OnEndROK_DnevnaKontrola(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndROK_DnevnaKontrola(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event args wrap the single-element Results array, the Error from the end step if one
        ''' occurred, and the caller's UserState.
        ''' </summary>
        Private Sub OnROK_DnevnaKontrolaCompleted(ByVal state As Object)
            If (Not (Me.ROK_DnevnaKontrolaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent ROK_DnevnaKontrolaCompleted(Me, New ROK_DnevnaKontrolaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with a Nothing userState, the same as the other single-argument-shorter
        ''' overloads in this class.
        ''' </summary>
        Public Overloads Sub ROK_DnevnaKontrolaAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal Jezik As String)
            Me.ROK_DnevnaKontrolaAsync(FirmaID, Datum, Jezik, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub ROK_DnevnaKontrolaAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal Jezik As String, ByVal userState As Object)
            If (Me.onBeginROK_DnevnaKontrolaDelegate Is Nothing) Then
                Me.onBeginROK_DnevnaKontrolaDelegate = AddressOf Me.OnBeginROK_DnevnaKontrola
            End If
            If (Me.onEndROK_DnevnaKontrolaDelegate Is Nothing) Then
                Me.onEndROK_DnevnaKontrolaDelegate = AddressOf Me.OnEndROK_DnevnaKontrola
            End If
            If (Me.onROK_DnevnaKontrolaCompletedDelegate Is Nothing) Then
                Me.onROK_DnevnaKontrolaCompletedDelegate = AddressOf Me.OnROK_DnevnaKontrolaCompleted
            End If
            ' Datum is boxed here and converted back at index 1 in OnBeginROK_DnevnaKontrola, and
            ' Jezik sits at index 2.
            MyBase.InvokeAsync(Me.onBeginROK_DnevnaKontrolaDelegate, New Object() {FirmaID, Datum, Jezik}, Me.onEndROK_DnevnaKontrolaDelegate, Me.onROK_DnevnaKontrolaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FirmaID, a Date and NizVirmana as one String, and returns the service's String
        ''' reply unchanged.
        ''' </summary>
        Public Function Virmani_UpdateDatum(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizVirmana As String) As String Implements LineWin.CloudAlati.ICloudAlati.Virmani_UpdateDatum
            Return MyBase.Channel.Virmani_UpdateDatum(FirmaID, Datum, NizVirmana)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_UpdateDatum(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizVirmana As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_UpdateDatum
            Return MyBase.Channel.BeginVirmani_UpdateDatum(FirmaID, Datum, NizVirmana, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_UpdateDatum(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_UpdateDatum
            Return MyBase.Channel.EndVirmani_UpdateDatum(result)
        End Function
        
        Private Function OnBeginVirmani_UpdateDatum(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim NizVirmana As String = CType(inValues(2),String)
            Return Me.BeginVirmani_UpdateDatum(FirmaID, Datum, NizVirmana, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results holds only the String reply, at index 0.
        ''' </summary>
        Private Function OnEndVirmani_UpdateDatum(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndVirmani_UpdateDatum(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_UpdateDatumCompleted only when a handler is attached, so a call started
        ''' without a handler has its reply discarded.
        ''' </summary>
        Private Sub OnVirmani_UpdateDatumCompleted(ByVal state As Object)
            If (Not (Me.Virmani_UpdateDatumCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_UpdateDatumCompleted(Me, New Virmani_UpdateDatumCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_UpdateDatumAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizVirmana As String)
            Me.Virmani_UpdateDatumAsync(FirmaID, Datum, NizVirmana, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub Virmani_UpdateDatumAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizVirmana As String, ByVal userState As Object)
            If (Me.onBeginVirmani_UpdateDatumDelegate Is Nothing) Then
                Me.onBeginVirmani_UpdateDatumDelegate = AddressOf Me.OnBeginVirmani_UpdateDatum
            End If
            If (Me.onEndVirmani_UpdateDatumDelegate Is Nothing) Then
                Me.onEndVirmani_UpdateDatumDelegate = AddressOf Me.OnEndVirmani_UpdateDatum
            End If
            If (Me.onVirmani_UpdateDatumCompletedDelegate Is Nothing) Then
                Me.onVirmani_UpdateDatumCompletedDelegate = AddressOf Me.OnVirmani_UpdateDatumCompleted
            End If
            ' Datum sits at index 1 and NizVirmana at index 2, matching the unpacking in
            ' OnBeginVirmani_UpdateDatum.
            MyBase.InvokeAsync(Me.onBeginVirmani_UpdateDatumDelegate, New Object() {FirmaID, Datum, NizVirmana}, Me.onEndVirmani_UpdateDatumDelegate, Me.onVirmani_UpdateDatumCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as Virmani_UpdateDatum, except that the second argument is the String Racun
        ''' instead of a Date. All three arguments are strings, so the compiler cannot catch them
        ''' being passed in the wrong order.
        ''' </summary>
        Public Function Virmani_UpdateRacun(ByVal FirmaID As String, ByVal Racun As String, ByVal NizVirmana As String) As String Implements LineWin.CloudAlati.ICloudAlati.Virmani_UpdateRacun
            Return MyBase.Channel.Virmani_UpdateRacun(FirmaID, Racun, NizVirmana)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_UpdateRacun(ByVal FirmaID As String, ByVal Racun As String, ByVal NizVirmana As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_UpdateRacun
            Return MyBase.Channel.BeginVirmani_UpdateRacun(FirmaID, Racun, NizVirmana, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_UpdateRacun(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_UpdateRacun
            Return MyBase.Channel.EndVirmani_UpdateRacun(result)
        End Function
        
        Private Function OnBeginVirmani_UpdateRacun(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Racun As String = CType(inValues(1),String)
            Dim NizVirmana As String = CType(inValues(2),String)
            Return Me.BeginVirmani_UpdateRacun(FirmaID, Racun, NizVirmana, callback, asyncState)
        End Function
        
        Private Function OnEndVirmani_UpdateRacun(ByVal result As System.IAsyncResult) As Object()
            ' Any exception from EndVirmani_UpdateRacun goes to the completed event as Error, and
            ' the one-element array below is then never built.
            Dim retVal As String = Me.EndVirmani_UpdateRacun(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnVirmani_UpdateRacunCompleted(ByVal state As Object)
            If (Not (Me.Virmani_UpdateRacunCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_UpdateRacunCompleted(Me, New Virmani_UpdateRacunCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_UpdateRacunAsync(ByVal FirmaID As String, ByVal Racun As String, ByVal NizVirmana As String)
            Me.Virmani_UpdateRacunAsync(FirmaID, Racun, NizVirmana, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub Virmani_UpdateRacunAsync(ByVal FirmaID As String, ByVal Racun As String, ByVal NizVirmana As String, ByVal userState As Object)
            If (Me.onBeginVirmani_UpdateRacunDelegate Is Nothing) Then
                Me.onBeginVirmani_UpdateRacunDelegate = AddressOf Me.OnBeginVirmani_UpdateRacun
            End If
            If (Me.onEndVirmani_UpdateRacunDelegate Is Nothing) Then
                Me.onEndVirmani_UpdateRacunDelegate = AddressOf Me.OnEndVirmani_UpdateRacun
            End If
            If (Me.onVirmani_UpdateRacunCompletedDelegate Is Nothing) Then
                Me.onVirmani_UpdateRacunCompletedDelegate = AddressOf Me.OnVirmani_UpdateRacunCompleted
            End If
            ' All three entries are strings, so the casts in OnBeginVirmani_UpdateRacun succeed
            ' even if Racun and NizVirmana trade places in this array.
            MyBase.InvokeAsync(Me.onBeginVirmani_UpdateRacunDelegate, New Object() {FirmaID, Racun, NizVirmana}, Me.onEndVirmani_UpdateRacunDelegate, Me.onVirmani_UpdateRacunCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only FirmaID and returns the DataSet from the reply, so the async path carries a
        ''' single-entry array in both directions.
        ''' </summary>
        Public Function UT_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.UT_PopulateGrid
            Return MyBase.Channel.UT_PopulateGrid(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUT_PopulateGrid(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginUT_PopulateGrid
            Return MyBase.Channel.BeginUT_PopulateGrid(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUT_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndUT_PopulateGrid
            Return MyBase.Channel.EndUT_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' inValues has one entry, FirmaID at index 0, as built in UT_PopulateGridAsync.
        ''' </summary>
        Private Function OnBeginUT_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginUT_PopulateGrid(FirmaID, callback, asyncState)
        End Function
        
        Private Function OnEndUT_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUT_PopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnUT_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.UT_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent UT_PopulateGridCompleted(Me, New UT_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub UT_PopulateGridAsync(ByVal FirmaID As String)
            Me.UT_PopulateGridAsync(FirmaID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate caching as the other Async methods: the first call on a
        ''' client instance creates the three delegates, and later calls reuse them.
        ''' </summary>
        Public Overloads Sub UT_PopulateGridAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginUT_PopulateGridDelegate Is Nothing) Then
                Me.onBeginUT_PopulateGridDelegate = AddressOf Me.OnBeginUT_PopulateGrid
            End If
            If (Me.onEndUT_PopulateGridDelegate Is Nothing) Then
                Me.onEndUT_PopulateGridDelegate = AddressOf Me.OnEndUT_PopulateGrid
            End If
            If (Me.onUT_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onUT_PopulateGridCompletedDelegate = AddressOf Me.OnUT_PopulateGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUT_PopulateGridDelegate, New Object() {FirmaID}, Me.onEndUT_PopulateGridDelegate, Me.onUT_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives and returns its DataSet. FirmaID and ZagID go to the
        ''' channel as given.
        ''' </summary>
        Public Function UT_LoadFields(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.UT_LoadFields
            Return MyBase.Channel.UT_LoadFields(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Starts the same request without blocking. The callback runs when the reply is ready, and
        ''' asyncState comes back through the returned IAsyncResult's AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUT_LoadFields(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginUT_LoadFields
            Return MyBase.Channel.BeginUT_LoadFields(FirmaID, ZagID, callback, asyncState)
        End Function
    End Class
End Namespace
