' Exposes the Evidencija service operations to callers in three styles over the WCF channel held
' by ClientBase: a blocking call, a Begin/End pair, and an event-based Async method. The blocking
' and Begin/End members forward their arguments unchanged to MyBase.Channel. Each Async method
' packs its arguments into an Object array and hands ClientBase.InvokeAsync three cached
' delegates. The OnBegin delegate unpacks the array and calls Begin, the OnEnd delegate calls End
' and packs the reply into an Object array, and the OnCompleted delegate wraps that array into
' event args and raises the matching Completed event. The delegate fields and event backing fields
' are instance state reused across calls.
Imports System.ComponentModel
Imports System.ServiceModel


Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Starts the call without blocking; sMessage travels only as input here, and the message
        ''' the service returns comes back through the ByRef sMessage of
        ''' EndEvidencija_PopulateOdjel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_PopulateOdjel(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_PopulateOdjel
            Return MyBase.Channel.BeginEvidencija_PopulateOdjel(FirmaID, Jezik, PlacePravo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call; it blocks until the reply is
        ''' in, writes the returned message into sMessage and returns the DataSet, and service or
        ''' channel errors are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_PopulateOdjel(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ISolreRel.EndEvidencija_PopulateOdjel
            Return MyBase.Channel.EndEvidencija_PopulateOdjel(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter with the shape InvokeAsync expects; reads inValues in the order
        ''' Evidencija_PopulateOdjelAsync packed them (0 FirmaID, 1 Jezik, 2 PlacePravo, 3
        ''' sMessage), so changing one order without the other casts the wrong value.
        ''' </summary>
        Private Function OnBeginEvidencija_PopulateOdjel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            ' CType from Object follows VB conversion rules, so a boxed Short unboxes directly and
            ' another numeric type is converted rather than rejected.
            Dim PlacePravo As Short = CType(inValues(2),Short)
            ' This local is what gets passed ByRef to Begin, so nothing written to it reaches the
            ' caller, who passed sMessage ByVal to the Async method.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginEvidencija_PopulateOdjel(FirmaID, Jezik, PlacePravo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the call finishes; the array order {sMessage, DataSet} is what reaches the
        ''' completed event args through e.Results, index 0 the message and index 1 the DataSet.
        ''' </summary>
        Private Function OnEndEvidencija_PopulateOdjel(ByVal result As System.IAsyncResult) As Object()
            ' Starts sMessage at the String default (Nothing) only so it can be passed ByRef;
            ' EndEvidencija_PopulateOdjel overwrites it with the service's value.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndEvidencija_PopulateOdjel(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this after OnEnd, passing InvokeAsyncCompletedEventArgs built from
        ''' OnEnd's array or from the exception End threw; it posts through the synchronization
        ''' context captured when the Async call began, so a call started on a UI thread raises its
        ''' event on that thread.
        ''' </summary>
        Private Sub OnEvidencija_PopulateOdjelCompleted(ByVal state As Object)
            ' The event's backing field is Nothing while no handler is attached; the check skips
            ' building event args when nobody listens.
            If (Not (Me.Evidencija_PopulateOdjelCompletedEvent) Is Nothing) Then
                ' The callback signature types state as Object, and this cast recovers Results,
                ' Error, Cancelled and UserState from what InvokeAsync passed.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' When the call failed, e.Error holds the exception and there are no usable
                ' results, so handlers should check Error before reading the DataSet or message.
                RaiseEvent Evidencija_PopulateOdjelCompleted(Me, New Evidencija_PopulateOdjelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping calls of this operation cannot be told apart
        ''' in the Completed handler.
        ''' </summary>
        Public Overloads Sub Evidencija_PopulateOdjelAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByVal sMessage As String)
            Me.Evidencija_PopulateOdjelAsync(FirmaID, Jezik, PlacePravo, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once; the outcome arrives only through Evidencija_PopulateOdjelCompleted, and
        ''' userState comes back unchanged as UserState so a handler can match each reply to its
        ''' request.
        ''' </summary>
        Public Overloads Sub Evidencija_PopulateOdjelAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate is created on first use and kept in its field, so later calls reuse
            ' the same instances.
            If (Me.onBeginEvidencija_PopulateOdjelDelegate Is Nothing) Then
                Me.onBeginEvidencija_PopulateOdjelDelegate = AddressOf Me.OnBeginEvidencija_PopulateOdjel
            End If
            If (Me.onEndEvidencija_PopulateOdjelDelegate Is Nothing) Then
                Me.onEndEvidencija_PopulateOdjelDelegate = AddressOf Me.OnEndEvidencija_PopulateOdjel
            End If
            If (Me.onEvidencija_PopulateOdjelCompletedDelegate Is Nothing) Then
                Me.onEvidencija_PopulateOdjelCompletedDelegate = AddressOf Me.OnEvidencija_PopulateOdjelCompleted
            End If
            ' The array order must match the indexes read in OnBeginEvidencija_PopulateOdjel; the
            ' message the service returns is available only from the Completed event's results,
            ' never from the sMessage argument.
            MyBase.InvokeAsync(Me.onBeginEvidencija_PopulateOdjelDelegate, New Object() {FirmaID, Jezik, PlacePravo, sMessage}, Me.onEndEvidencija_PopulateOdjelDelegate, Me.onEvidencija_PopulateOdjelCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives; sMessage is overwritten from the reply through ByRef,
        ''' and faults or communication errors are thrown to the caller.
        ''' </summary>
        Public Function Evidencija_PopulateZaposleni(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String) As System.Data.DataSet Implements ISolreRel.Evidencija_PopulateZaposleni
            Return MyBase.Channel.Evidencija_PopulateZaposleni(FirmaID, Jezik, PlacePravo, sMessage)
        End Function
        
        ''' <summary>
        ''' The callback fires when the reply is ready and must pass the same IAsyncResult to
        ''' EndEvidencija_PopulateZaposleni to collect the DataSet and message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_PopulateZaposleni(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_PopulateZaposleni
            Return MyBase.Channel.BeginEvidencija_PopulateZaposleni(FirmaID, Jezik, PlacePravo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginEvidencija_PopulateZaposleni; sMessage receives the
        ''' service's message and the DataSet is returned, with errors thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_PopulateZaposleni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ISolreRel.EndEvidencija_PopulateZaposleni
            Return MyBase.Channel.EndEvidencija_PopulateZaposleni(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index layout 0 FirmaID, 1 Jezik, 2 PlacePravo, 3 sMessage matches the array built in
        ''' Evidencija_PopulateZaposleniAsync.
        ''' </summary>
        Private Function OnBeginEvidencija_PopulateZaposleni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim PlacePravo As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginEvidencija_PopulateZaposleni(FirmaID, Jezik, PlacePravo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, DataSet} in the same layout as PopulateOdjel; sMessage starts as
        ''' Nothing and is filled by End.
        ''' </summary>
        Private Function OnEndEvidencija_PopulateZaposleni(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndEvidencija_PopulateZaposleni(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds Evidencija_PopulateZaposleniCompletedEventArgs from the results array, error,
        ''' cancel flag and user state, and builds nothing when no handler is attached.
        ''' </summary>
        Private Sub OnEvidencija_PopulateZaposleniCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_PopulateZaposleniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Evidencija_PopulateZaposleniCompleted(Me, New Evidencija_PopulateZaposleniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Evidencija_PopulateZaposleniAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByVal sMessage As String)
            Me.Evidencija_PopulateZaposleniAsync(FirmaID, Jezik, PlacePravo, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates each of the three delegates only while its field is still Nothing, then starts
        ''' the call through InvokeAsync and returns without waiting.
        ''' </summary>
        Public Overloads Sub Evidencija_PopulateZaposleniAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginEvidencija_PopulateZaposleniDelegate Is Nothing) Then
                Me.onBeginEvidencija_PopulateZaposleniDelegate = AddressOf Me.OnBeginEvidencija_PopulateZaposleni
            End If
            If (Me.onEndEvidencija_PopulateZaposleniDelegate Is Nothing) Then
                Me.onEndEvidencija_PopulateZaposleniDelegate = AddressOf Me.OnEndEvidencija_PopulateZaposleni
            End If
            If (Me.onEvidencija_PopulateZaposleniCompletedDelegate Is Nothing) Then
                Me.onEvidencija_PopulateZaposleniCompletedDelegate = AddressOf Me.OnEvidencija_PopulateZaposleniCompleted
            End If
            ' The four values are packed in the order OnBeginEvidencija_PopulateZaposleni reads
            ' them back.
            MyBase.InvokeAsync(Me.onBeginEvidencija_PopulateZaposleniDelegate, New Object() {FirmaID, Jezik, PlacePravo, sMessage}, Me.onEndEvidencija_PopulateZaposleniDelegate, Me.onEvidencija_PopulateZaposleniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes nine inputs plus a ByRef sMessage that the reply overwrites; Godina, Mjesec and
        ''' Dio are Short here, so callers holding Integer values must fit them into -32768..32767.
        ''' </summary>
        Public Function Evidencija_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Odjel As String, ByVal RadnikID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String) As System.Data.DataSet Implements ISolreRel.Evidencija_PopulateGrid
            Return MyBase.Channel.Evidencija_PopulateGrid(FirmaID, Godina, Mjesec, Dio, Odjel, RadnikID, Jezik, PlacePravo, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call; the callback must finish it through EndEvidencija_PopulateGrid with the
        ''' same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Odjel As String, ByVal RadnikID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_PopulateGrid
            Return MyBase.Channel.BeginEvidencija_PopulateGrid(FirmaID, Godina, Mjesec, Dio, Odjel, RadnikID, Jezik, PlacePravo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives, then fills sMessage and returns the DataSet; errors
        ''' surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ISolreRel.EndEvidencija_PopulateGrid
            Return MyBase.Channel.EndEvidencija_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks nine values; for example, the array built by Evidencija_PopulateGridAsync puts
        ''' Odjel at index 4, RadnikID at 5 and sMessage at 8, so inserting a parameter without
        ''' shifting these indexes would mis-cast every later value.
        ''' </summary>
        Private Function OnBeginEvidencija_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Mjesec As Short = CType(inValues(2),Short)
            Dim Dio As Short = CType(inValues(3),Short)
            Dim Odjel As String = CType(inValues(4),String)
            Dim RadnikID As String = CType(inValues(5),String)
            Dim Jezik As String = CType(inValues(6),String)
            Dim PlacePravo As Short = CType(inValues(7),Short)
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginEvidencija_PopulateGrid(FirmaID, Godina, Mjesec, Dio, Odjel, RadnikID, Jezik, PlacePravo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same {sMessage, DataSet} layout as the other Populate operations, with sMessage set by
        ''' End.
        ''' </summary>
        Private Function OnEndEvidencija_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndEvidencija_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Evidencija_PopulateGridCompleted with its own args type only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnEvidencija_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Evidencija_PopulateGridCompleted(Me, New Evidencija_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Evidencija_PopulateGridAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Odjel As String, ByVal RadnikID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByVal sMessage As String)
            Me.Evidencija_PopulateGridAsync(FirmaID, Godina, Mjesec, Dio, Odjel, RadnikID, Jezik, PlacePravo, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the three delegates, then starts the call and returns at once.
        ''' </summary>
        Public Overloads Sub Evidencija_PopulateGridAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Odjel As String, ByVal RadnikID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginEvidencija_PopulateGridDelegate Is Nothing) Then
                Me.onBeginEvidencija_PopulateGridDelegate = AddressOf Me.OnBeginEvidencija_PopulateGrid
            End If
            If (Me.onEndEvidencija_PopulateGridDelegate Is Nothing) Then
                Me.onEndEvidencija_PopulateGridDelegate = AddressOf Me.OnEndEvidencija_PopulateGrid
            End If
            If (Me.onEvidencija_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onEvidencija_PopulateGridCompletedDelegate = AddressOf Me.OnEvidencija_PopulateGridCompleted
            End If
            ' The nine values are packed in parameter order, which is the order
            ' OnBeginEvidencija_PopulateGrid reads back as indexes 0 to 8.
            MyBase.InvokeAsync(Me.onBeginEvidencija_PopulateGridDelegate, New Object() {FirmaID, Godina, Mjesec, Dio, Odjel, RadnikID, Jezik, PlacePravo, sMessage}, Me.onEndEvidencija_PopulateGridDelegate, Me.onEvidencija_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns no value; a call that completes without an exception is the only signal of
        ''' success, and errors reported by the channel are thrown here.
        ''' </summary>
        Public Sub Evidencija_Brisi(ByVal FirmaID As String, ByVal ID As Integer) Implements ISolreRel.Evidencija_Brisi
            MyBase.Channel.Evidencija_Brisi(FirmaID, ID)
        End Sub
        
        ''' <summary>
        ''' Starts the call; no output comes back beyond completion itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_Brisi
            Return MyBase.Channel.BeginEvidencija_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Has no result to return, but must still be called with the Begin call's IAsyncResult to
        ''' finish the operation and observe any exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndEvidencija_Brisi(ByVal result As System.IAsyncResult) Implements ISolreRel.EndEvidencija_Brisi
            MyBase.Channel.EndEvidencija_Brisi(result)
        End Sub
        
        ''' <summary>
        ''' Index layout 0 FirmaID, 1 ID; CType turns the boxed Integer back into ID.
        ''' </summary>
        Private Function OnBeginEvidencija_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginEvidencija_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation has no outputs, so this returns Nothing instead of an array, and the
        ''' Completed path never reads Results.
        ''' </summary>
        Private Function OnEndEvidencija_Brisi(ByVal result As System.IAsyncResult) As Object()
            Me.EndEvidencija_Brisi(result)
            Return Nothing
        End Function
        
        Private Sub OnEvidencija_BrisiCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Uses plain AsyncCompletedEventArgs because there is no result to expose;
                ' handlers get only Error, Cancelled and UserState.
                RaiseEvent Evidencija_BrisiCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Evidencija_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Evidencija_BrisiAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then starts the call without waiting.
        ''' </summary>
        Public Overloads Sub Evidencija_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginEvidencija_BrisiDelegate Is Nothing) Then
                Me.onBeginEvidencija_BrisiDelegate = AddressOf Me.OnBeginEvidencija_Brisi
            End If
            If (Me.onEndEvidencija_BrisiDelegate Is Nothing) Then
                Me.onEndEvidencija_BrisiDelegate = AddressOf Me.OnEndEvidencija_Brisi
            End If
            If (Me.onEvidencija_BrisiCompletedDelegate Is Nothing) Then
                Me.onEvidencija_BrisiCompletedDelegate = AddressOf Me.OnEvidencija_BrisiCompleted
            End If
            ' Only two values are packed, matching the two indexes OnBeginEvidencija_Brisi reads.
            MyBase.InvokeAsync(Me.onBeginEvidencija_BrisiDelegate, New Object() {FirmaID, ID}, Me.onEndEvidencija_BrisiDelegate, Me.onEvidencija_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the service's String directly with no ByRef message; Godina, Mjesec and Dio are
        ''' Integer here, unlike the Short parameters of PopulateGrid.
        ''' </summary>
        Public Function Evidencija_DopuniSate(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal PlacePravo As Short) As String Implements ISolreRel.Evidencija_DopuniSate
            Return MyBase.Channel.Evidencija_DopuniSate(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, PlacePravo)
        End Function
        
        ''' <summary>
        ''' Starts the call; the callback must collect the String through EndEvidencija_DopuniSate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_DopuniSate(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal PlacePravo As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_DopuniSate
            Return MyBase.Channel.BeginEvidencija_DopuniSate(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, PlacePravo, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is in and returns its String, throwing on failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_DopuniSate(ByVal result As System.IAsyncResult) As String Implements ISolreRel.EndEvidencija_DopuniSate
            Return MyBase.Channel.EndEvidencija_DopuniSate(result)
        End Function
        
        ''' <summary>
        ''' Index layout 0 FirmaID, 1 Godina, 2 Mjesec, 3 Dio, 4 bSaVerifikacijom, 5 PlacePravo;
        ''' PlacePravo sits last here.
        ''' </summary>
        Private Function OnBeginEvidencija_DopuniSate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Dio As Integer = CType(inValues(3),Integer)
            ' Unboxes the Boolean that Evidencija_DopuniSateAsync put at index 4.
            Dim bSaVerifikacijom As Boolean = CType(inValues(4),Boolean)
            Dim PlacePravo As Short = CType(inValues(5),Short)
            Return Me.BeginEvidencija_DopuniSate(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, PlacePravo, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String result in a one-element array.
        ''' </summary>
        Private Function OnEndEvidencija_DopuniSate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndEvidencija_DopuniSate(result)
            ' Index 0 is the only slot, so the completed args see the String there.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Evidencija_DopuniSateCompleted only when a handler is attached, carrying the
        ''' results array and any error.
        ''' </summary>
        Private Sub OnEvidencija_DopuniSateCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_DopuniSateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Evidencija_DopuniSateCompleted(Me, New Evidencija_DopuniSateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Evidencija_DopuniSateAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal PlacePravo As Short)
            Me.Evidencija_DopuniSateAsync(FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, PlacePravo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then starts the call and returns at once.
        ''' </summary>
        Public Overloads Sub Evidencija_DopuniSateAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal bSaVerifikacijom As Boolean, ByVal PlacePravo As Short, ByVal userState As Object)
            If (Me.onBeginEvidencija_DopuniSateDelegate Is Nothing) Then
                Me.onBeginEvidencija_DopuniSateDelegate = AddressOf Me.OnBeginEvidencija_DopuniSate
            End If
            If (Me.onEndEvidencija_DopuniSateDelegate Is Nothing) Then
                Me.onEndEvidencija_DopuniSateDelegate = AddressOf Me.OnEndEvidencija_DopuniSate
            End If
            If (Me.onEvidencija_DopuniSateCompletedDelegate Is Nothing) Then
                Me.onEvidencija_DopuniSateCompletedDelegate = AddressOf Me.OnEvidencija_DopuniSateCompleted
            End If
            ' The six values are packed in parameter order, matching the indexes in
            ' OnBeginEvidencija_DopuniSate.
            MyBase.InvokeAsync(Me.onBeginEvidencija_DopuniSateDelegate, New Object() {FirmaID, Godina, Mjesec, Dio, bSaVerifikacijom, PlacePravo}, Me.onEndEvidencija_DopuniSateDelegate, Me.onEvidencija_DopuniSateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the DataSet for FirmaID and ID arrives, throwing on failure.
        ''' </summary>
        Public Function Evidencija_Load(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements ISolreRel.Evidencija_Load
            Return MyBase.Channel.Evidencija_Load(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Starts the call; the callback must finish it through EndEvidencija_Load.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_Load(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_Load
            Return MyBase.Channel.BeginEvidencija_Load(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the reply for the given IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ISolreRel.EndEvidencija_Load
            Return MyBase.Channel.EndEvidencija_Load(result)
        End Function
        
        ''' <summary>
        ''' Index layout 0 FirmaID, 1 ID, as packed by Evidencija_LoadAsync.
        ''' </summary>
        Private Function OnBeginEvidencija_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginEvidencija_Load(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is the only output, placed at index 0.
        ''' </summary>
        Private Function OnEndEvidencija_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndEvidencija_Load(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Evidencija_LoadCompleted with the results array, error, cancel flag and user
        ''' state when a handler is attached.
        ''' </summary>
        Private Sub OnEvidencija_LoadCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Evidencija_LoadCompleted(Me, New Evidencija_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Evidencija_LoadAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Evidencija_LoadAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then starts the call without waiting.
        ''' </summary>
        Public Overloads Sub Evidencija_LoadAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginEvidencija_LoadDelegate Is Nothing) Then
                Me.onBeginEvidencija_LoadDelegate = AddressOf Me.OnBeginEvidencija_Load
            End If
            If (Me.onEndEvidencija_LoadDelegate Is Nothing) Then
                Me.onEndEvidencija_LoadDelegate = AddressOf Me.OnEndEvidencija_Load
            End If
            If (Me.onEvidencija_LoadCompletedDelegate Is Nothing) Then
                Me.onEvidencija_LoadCompletedDelegate = AddressOf Me.OnEvidencija_LoadCompleted
            End If
            ' The two values are packed in the order OnBeginEvidencija_Load reads them.
            MyBase.InvokeAsync(Me.onBeginEvidencija_LoadDelegate, New Object() {FirmaID, ID}, Me.onEndEvidencija_LoadDelegate, Me.onEvidencija_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet as a request argument along with FirmaID and ID; only the Integer from
        ''' the reply comes back.
        ''' </summary>
        Public Function Evidencija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal DS As System.Data.DataSet) As Integer Implements ISolreRel.Evidencija_Snimi
            Return MyBase.Channel.Evidencija_Snimi(FirmaID, ID, DS)
        End Function
        
        ''' <summary>
        ''' Starts the call; the callback must collect the Integer through EndEvidencija_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_Snimi
            Return MyBase.Channel.BeginEvidencija_Snimi(FirmaID, ID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives and returns its Integer, throwing on failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_Snimi(ByVal result As System.IAsyncResult) As Integer Implements ISolreRel.EndEvidencija_Snimi
            Return MyBase.Channel.EndEvidencija_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Index layout 0 FirmaID, 1 ID, 2 DS.
        ''' </summary>
        Private Function OnBeginEvidencija_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            ' CType here is a reference cast of the DataSet passed to Evidencija_SnimiAsync; a
            ' Nothing entry stays Nothing.
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginEvidencija_Snimi(FirmaID, ID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Integer result into index 0 of a one-element array.
        ''' </summary>
        Private Function OnEndEvidencija_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndEvidencija_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Evidencija_SnimiCompleted only when a handler is attached; on failure e.Error is
        ''' set and the Integer should not be read.
        ''' </summary>
        Private Sub OnEvidencija_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Evidencija_SnimiCompleted(Me, New Evidencija_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub Evidencija_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal DS As System.Data.DataSet)
            Me.Evidencija_SnimiAsync(FirmaID, ID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then starts the call and returns at once.
        ''' </summary>
        Public Overloads Sub Evidencija_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginEvidencija_SnimiDelegate Is Nothing) Then
                Me.onBeginEvidencija_SnimiDelegate = AddressOf Me.OnBeginEvidencija_Snimi
            End If
            If (Me.onEndEvidencija_SnimiDelegate Is Nothing) Then
                Me.onEndEvidencija_SnimiDelegate = AddressOf Me.OnEndEvidencija_Snimi
            End If
            If (Me.onEvidencija_SnimiCompletedDelegate Is Nothing) Then
                Me.onEvidencija_SnimiCompletedDelegate = AddressOf Me.OnEvidencija_SnimiCompleted
            End If
            ' The three values are packed in the order OnBeginEvidencija_Snimi reads them.
            MyBase.InvokeAsync(Me.onBeginEvidencija_SnimiDelegate, New Object() {FirmaID, ID, DS}, Me.onEndEvidencija_SnimiDelegate, Me.onEvidencija_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the inputs, including NizID as one String, and returns the service's String
        ''' reply.
        ''' </summary>
        Public Function Evidencija_Verificiraj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal PlacePravo As Short, ByVal NizID As String) As String Implements ISolreRel.Evidencija_Verificiraj
            Return MyBase.Channel.Evidencija_Verificiraj(FirmaID, Godina, Mjesec, Dio, PlacePravo, NizID)
        End Function
        
        ''' <summary>
        ''' Starts the call; the callback must finish it through EndEvidencija_Verificiraj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_Verificiraj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal PlacePravo As Short, ByVal NizID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ISolreRel.BeginEvidencija_Verificiraj
            Return MyBase.Channel.BeginEvidencija_Verificiraj(FirmaID, Godina, Mjesec, Dio, PlacePravo, NizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives and returns its String, throwing on failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_Verificiraj(ByVal result As System.IAsyncResult) As String Implements ISolreRel.EndEvidencija_Verificiraj
            Return MyBase.Channel.EndEvidencija_Verificiraj(result)
        End Function
        
        ''' <summary>
        ''' Index layout 0 FirmaID, 1 Godina, 2 Mjesec, 3 Dio, 4 PlacePravo, 5 NizID; PlacePravo
        ''' sits at 4 here but at 5 in DopuniSate, so the two adapters are not interchangeable.
        ''' </summary>
        Private Function OnBeginEvidencija_Verificiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Dio As Integer = CType(inValues(3),Integer)
            Dim PlacePravo As Short = CType(inValues(4),Short)
            Dim NizID As String = CType(inValues(5),String)
            Return Me.BeginEvidencija_Verificiraj(FirmaID, Godina, Mjesec, Dio, PlacePravo, NizID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String result is the only output, at index 0.
        ''' </summary>
        Private Function OnEndEvidencija_Verificiraj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndEvidencija_Verificiraj(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Invoked through InvokeAsync's completion path, and does nothing when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnEvidencija_VerificirajCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_VerificirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Wraps the results array, error, cancel flag and user state in
                ' Evidencija_VerificirajCompletedEventArgs for the handlers.
                RaiseEvent Evidencija_VerificirajCompleted(Me, New Evidencija_VerificirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
