' Forwards a set of service operations to a WCF channel, offering most of them in three shapes: a
' blocking call, a Begin/End pair over the channel's IAsyncResult pattern, and an event-based
' XxxAsync call. The event-based path runs through ClientBase.InvokeAsync. An OnBegin helper
' unpacks an Object array of arguments by position and calls Begin. An OnEnd helper calls End and
' packs the return value plus any ByRef output into a results array. An OnCompleted helper wraps
' that array in typed event args and raises the operation's event. Each operation's three
' delegates live in instance fields, are created on first use and reused after that, so array
' positions written in one helper must match those read in the next.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel

Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Event-based start of Statistika_Osnovice. FirmaID and sMessage travel as input values at
        ''' positions 0 and 1, and the outcome arrives through the matching completed event rather
        ''' than as a return value.
        ''' </summary>
        Public Overloads Sub Statistika_OsnoviceAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            ' Each helper delegate is built only while its field is Nothing, so repeated calls on
            ' the same client reuse the first instances instead of allocating new ones.
            If (Me.onBeginStatistika_OsnoviceDelegate Is Nothing) Then
                Me.onBeginStatistika_OsnoviceDelegate = AddressOf Me.OnBeginStatistika_Osnovice
            End If
            If (Me.onEndStatistika_OsnoviceDelegate Is Nothing) Then
                Me.onEndStatistika_OsnoviceDelegate = AddressOf Me.OnEndStatistika_Osnovice
            End If
            If (Me.onStatistika_OsnoviceCompletedDelegate Is Nothing) Then
                Me.onStatistika_OsnoviceCompletedDelegate = AddressOf Me.OnStatistika_OsnoviceCompleted
            End If
            ' InvokeAsync calls the begin delegate with the packed array and later passes the
            ' IAsyncResult to the end delegate. It then posts the completed delegate with an
            ' InvokeAsyncCompletedEventArgs holding the results array, any error, the cancel flag
            ' and userState.
            MyBase.InvokeAsync(Me.onBeginStatistika_OsnoviceDelegate, New Object() {FirmaID, sMessage}, Me.onEndStatistika_OsnoviceDelegate, Me.onStatistika_OsnoviceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. The reply comes back as a byte array, and sMessage is passed ByRef so a
        ''' value set during the call lands in the caller's variable.
        ''' </summary>
        Public Function Statistika_Dodaci(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Statistika_Dodaci
            ' Channel is the proxy supplied by ClientBase, and any communication or fault
            ' exception raised by the call surfaces here to the caller.
            Return MyBase.Channel.Statistika_Dodaci(FirmaID, sMessage)
        End Function
        
        ''' <summary>
        ''' The Advanced browsable state hides this Begin half from default IntelliSense lists. The
        ''' IAsyncResult it returns must be handed to EndStatistika_Dodaci to collect the bytes and
        ''' the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_Dodaci(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginStatistika_Dodaci
            Return MyBase.Channel.BeginStatistika_Dodaci(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginStatistika_Dodaci. sMessage receives the call's ByRef
        ''' output only at this point, not when Begin runs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_Dodaci(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndStatistika_Dodaci
            Return MyBase.Channel.EndStatistika_Dodaci(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built by Statistika_DodaciAsync by fixed position: index 0 is FirmaID
        ''' and index 1 is sMessage. Both are String, so reordering one side without the other would
        ''' swap them with no error.
        ''' </summary>
        Private Function OnBeginStatistika_Dodaci(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' sMessage is a local here, so anything the Begin call writes back into it is dropped.
            ' The output is collected in OnEndStatistika_Dodaci instead.
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginStatistika_Dodaci(FirmaID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndStatistika_Dodaci(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields the type's default, Nothing,
            ' giving the ByRef argument a starting value before End overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte() = Me.EndStatistika_Dodaci(sMessage, result)
            ' This order fixes the Results positions seen by the event args. A message "ok" and
            ' three returned bytes give {"ok", bytes}, with the message at index 0 and the byte
            ' array at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs as the completion callback given to InvokeAsync, and state carries the outcome of
        ''' the finished call.
        ''' </summary>
        Private Sub OnStatistika_DodaciCompleted(ByVal state As Object)
            ' Statistika_DodaciCompletedEvent is the event's backing field and stays Nothing while
            ' no handler is attached. In that case the outcome is not reported to anyone.
            If (Not (Me.Statistika_DodaciCompletedEvent) Is Nothing) Then
                ' The cast relies on state being the InvokeAsyncCompletedEventArgs that
                ' InvokeAsync posts. Any other object would raise InvalidCastException here.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged, so a handler
                ' sees any error from the call alongside the results array.
                RaiseEvent Statistika_DodaciCompleted(Me, New Statistika_DodaciCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell calls
        ''' started this way apart by their state.
        ''' </summary>
        Public Overloads Sub Statistika_DodaciAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Statistika_DodaciAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is taken ByVal here and only sent as an input value. The message written back
        ''' by the service reaches callers solely through the completed event's results.
        ''' </summary>
        Public Overloads Sub Statistika_DodaciAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginStatistika_DodaciDelegate Is Nothing) Then
                Me.onBeginStatistika_DodaciDelegate = AddressOf Me.OnBeginStatistika_Dodaci
            End If
            If (Me.onEndStatistika_DodaciDelegate Is Nothing) Then
                Me.onEndStatistika_DodaciDelegate = AddressOf Me.OnEndStatistika_Dodaci
            End If
            If (Me.onStatistika_DodaciCompletedDelegate Is Nothing) Then
                Me.onStatistika_DodaciCompletedDelegate = AddressOf Me.OnStatistika_DodaciCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistika_DodaciDelegate, New Object() {FirmaID, sMessage}, Me.onEndStatistika_DodaciDelegate, Me.onStatistika_DodaciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same shape as Statistika_Dodaci: FirmaID in, a byte array back,
        ''' and a ByRef message written during the call.
        ''' </summary>
        Public Function Statistika_Obustave(ByVal FirmaID As String, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Statistika_Obustave
            Return MyBase.Channel.Statistika_Obustave(FirmaID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_Obustave(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginStatistika_Obustave
            Return MyBase.Channel.BeginStatistika_Obustave(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult returned by BeginStatistika_Obustave on this client, and sMessage
        ''' is filled only once that call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_Obustave(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndStatistika_Obustave
            Return MyBase.Channel.EndStatistika_Obustave(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Position 0 is FirmaID and position 1 is sMessage, mirroring the array that
        ''' Statistika_ObustaveAsync builds.
        ''' </summary>
        Private Function OnBeginStatistika_Obustave(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginStatistika_Obustave(FirmaID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndStatistika_Obustave(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef output a default starting value of Nothing before End fills it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte() = Me.EndStatistika_Obustave(sMessage, result)
            ' Uses the same two-slot layout as the Dodaci path, with the message at index 0 and
            ' the byte array at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Statistika_ObustaveCompleted only when a handler exists, building the typed args
        ''' from the four fields InvokeAsync supplied.
        ''' </summary>
        Private Sub OnStatistika_ObustaveCompleted(ByVal state As Object)
            If (Not (Me.Statistika_ObustaveCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_ObustaveCompleted(Me, New Statistika_ObustaveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Statistika_ObustaveAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.Statistika_ObustaveAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Statistika_ObustaveAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginStatistika_ObustaveDelegate Is Nothing) Then
                Me.onBeginStatistika_ObustaveDelegate = AddressOf Me.OnBeginStatistika_Obustave
            End If
            If (Me.onEndStatistika_ObustaveDelegate Is Nothing) Then
                Me.onEndStatistika_ObustaveDelegate = AddressOf Me.OnEndStatistika_Obustave
            End If
            If (Me.onStatistika_ObustaveCompletedDelegate Is Nothing) Then
                Me.onStatistika_ObustaveCompletedDelegate = AddressOf Me.OnStatistika_ObustaveCompleted
            End If
            ' The input array {FirmaID, sMessage} must keep this order to match what
            ' OnBeginStatistika_Obustave reads back.
            MyBase.InvokeAsync(Me.onBeginStatistika_ObustaveDelegate, New Object() {FirmaID, sMessage}, Me.onEndStatistika_ObustaveDelegate, Me.onStatistika_ObustaveCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a whole DataSet together with Firma, ZagID and the SaBrisanjem
        ''' flag, and returns the service's string reply. This operation has no ByRef output.
        ''' </summary>
        Public Function ImportXML(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean) As String Implements LineWin.SolreRel.ISolreRel.ImportXML
            Return MyBase.Channel.ImportXML(Firma, ZagID, DS, SaBrisanjem)
        End Function
        
        ''' <summary>
        ''' Begin half. The DataSet reference is handed to the channel, which serializes it into the
        ''' outgoing message when the call is sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportXML(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginImportXML
            Return MyBase.Channel.BeginImportXML(Firma, ZagID, DS, SaBrisanjem, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns only the string reply, because unlike the Statistika operations there is no
        ''' message to collect.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportXML(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndImportXML
            Return MyBase.Channel.EndImportXML(result)
        End Function
        
        ''' <summary>
        ''' Reads four positional values: 0 is Firma, 1 is ZagID, 2 is DS and 3 is SaBrisanjem,
        ''' matching the array built in ImportXMLAsync.
        ''' </summary>
        Private Function OnBeginImportXML(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' ZagID arrives boxed as Object and CType unboxes it. For example, ImportXMLAsync(f,
            ' 5, ds, True) stores 5 at index 1, and it comes back here as the Integer 5.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' Index 3 is converted back to Boolean by CType, so the packing order in
            ' ImportXMLAsync decides which value becomes SaBrisanjem.
            Dim SaBrisanjem As Boolean = CType(inValues(3),Boolean)
            Return Me.BeginImportXML(Firma, ZagID, DS, SaBrisanjem, callback, asyncState)
        End Function
        
        Private Function OnEndImportXML(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportXML(result)
            ' A single-element results array, so handlers find the string reply at index 0 of
            ' Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ImportXMLCompleted only when a handler is attached, wrapping the posted outcome
        ''' in ImportXMLCompletedEventArgs.
        ''' </summary>
        Private Sub OnImportXMLCompleted(ByVal state As Object)
            If (Not (Me.ImportXMLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportXMLCompleted(Me, New ImportXMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Delegates to the five-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ImportXMLAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean)
            Me.ImportXMLAsync(Firma, ZagID, DS, SaBrisanjem, Nothing)
        End Sub
        
        Public Overloads Sub ImportXMLAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SaBrisanjem As Boolean, ByVal userState As Object)
            If (Me.onBeginImportXMLDelegate Is Nothing) Then
                Me.onBeginImportXMLDelegate = AddressOf Me.OnBeginImportXML
            End If
            If (Me.onEndImportXMLDelegate Is Nothing) Then
                Me.onEndImportXMLDelegate = AddressOf Me.OnEndImportXML
            End If
            If (Me.onImportXMLCompletedDelegate Is Nothing) Then
                Me.onImportXMLCompletedDelegate = AddressOf Me.OnImportXMLCompleted
            End If
            ' Boxes ZagID and SaBrisanjem into the Object array, and OnBeginImportXML unboxes them
            ' back by index.
            MyBase.InvokeAsync(Me.onBeginImportXMLDelegate, New Object() {Firma, ZagID, DS, SaBrisanjem}, Me.onEndImportXMLDelegate, Me.onImportXMLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking export keyed by FirmaID and ZagID. It returns the produced bytes and has no
        ''' message output.
        ''' </summary>
        Public Function Place_ExportSAP(ByVal FirmaID As String, ByVal ZagID As Integer) As Byte() Implements LineWin.SolreRel.ISolreRel.Place_ExportSAP
            Return MyBase.Channel.Place_ExportSAP(FirmaID, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlace_ExportSAP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlace_ExportSAP
            Return MyBase.Channel.BeginPlace_ExportSAP(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlace_ExportSAP(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndPlace_ExportSAP
            ' Collects the byte array for a call begun with BeginPlace_ExportSAP on this client.
            Return MyBase.Channel.EndPlace_ExportSAP(result)
        End Function
        
        ''' <summary>
        ''' FirmaID comes from index 0, and ZagID is unboxed from index 1 back to Integer.
        ''' </summary>
        Private Function OnBeginPlace_ExportSAP(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPlace_ExportSAP(FirmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndPlace_ExportSAP(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndPlace_ExportSAP(result)
            ' Wraps the bytes in a one-slot array, so handlers read them at index 0 of Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Reports through Place_ExportSAPCompleted only when a handler exists.
        ''' </summary>
        Private Sub OnPlace_ExportSAPCompleted(ByVal state As Object)
            If (Not (Me.Place_ExportSAPCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Place_ExportSAPCompleted(Me, New Place_ExportSAPCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the export with no userState.
        ''' </summary>
        Public Overloads Sub Place_ExportSAPAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.Place_ExportSAPAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        Public Overloads Sub Place_ExportSAPAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPlace_ExportSAPDelegate Is Nothing) Then
                Me.onBeginPlace_ExportSAPDelegate = AddressOf Me.OnBeginPlace_ExportSAP
            End If
            If (Me.onEndPlace_ExportSAPDelegate Is Nothing) Then
                Me.onEndPlace_ExportSAPDelegate = AddressOf Me.OnEndPlace_ExportSAP
            End If
            If (Me.onPlace_ExportSAPCompletedDelegate Is Nothing) Then
                Me.onPlace_ExportSAPCompletedDelegate = AddressOf Me.OnPlace_ExportSAPCompleted
            End If
            ' Packs {FirmaID, ZagID}. With ZagID 12, the array holds the String and a boxed 12,
            ' which are read back at indices 0 and 1.
            MyBase.InvokeAsync(Me.onBeginPlace_ExportSAPDelegate, New Object() {FirmaID, ZagID}, Me.onEndPlace_ExportSAPDelegate, Me.onPlace_ExportSAPCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same inputs and byte-array result as Place_ExportSAP, but it
        ''' invokes the channel's Place_Export_Core_Virmani operation.
        ''' </summary>
        Public Function Place_Export_Core_Virmani(ByVal FirmaID As String, ByVal ZagID As Integer) As Byte() Implements LineWin.SolreRel.ISolreRel.Place_Export_Core_Virmani
            Return MyBase.Channel.Place_Export_Core_Virmani(FirmaID, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlace_Export_Core_Virmani(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlace_Export_Core_Virmani
            Return MyBase.Channel.BeginPlace_Export_Core_Virmani(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlace_Export_Core_Virmani(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndPlace_Export_Core_Virmani
            ' Finishes a call begun by BeginPlace_Export_Core_Virmani and returns its bytes.
            Return MyBase.Channel.EndPlace_Export_Core_Virmani(result)
        End Function
        
        ''' <summary>
        ''' Index 0 holds FirmaID and index 1 holds the boxed ZagID, as packed by
        ''' Place_Export_Core_VirmaniAsync.
        ''' </summary>
        Private Function OnBeginPlace_Export_Core_Virmani(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPlace_Export_Core_Virmani(FirmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndPlace_Export_Core_Virmani(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndPlace_Export_Core_Virmani(result)
            ' The byte array goes alone into the results array, so it is at index 0 of Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Place_Export_Core_VirmaniCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPlace_Export_Core_VirmaniCompleted(ByVal state As Object)
            If (Not (Me.Place_Export_Core_VirmaniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Place_Export_Core_VirmaniCompleted(Me, New Place_Export_Core_VirmaniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Place_Export_Core_VirmaniAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.Place_Export_Core_VirmaniAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        Public Overloads Sub Place_Export_Core_VirmaniAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPlace_Export_Core_VirmaniDelegate Is Nothing) Then
                Me.onBeginPlace_Export_Core_VirmaniDelegate = AddressOf Me.OnBeginPlace_Export_Core_Virmani
            End If
            If (Me.onEndPlace_Export_Core_VirmaniDelegate Is Nothing) Then
                Me.onEndPlace_Export_Core_VirmaniDelegate = AddressOf Me.OnEndPlace_Export_Core_Virmani
            End If
            If (Me.onPlace_Export_Core_VirmaniCompletedDelegate Is Nothing) Then
                Me.onPlace_Export_Core_VirmaniCompletedDelegate = AddressOf Me.OnPlace_Export_Core_VirmaniCompleted
            End If
            ' The same two-value input layout as the other export calls, so
            ' OnBeginPlace_Export_Core_Virmani can unpack it by index.
            MyBase.InvokeAsync(Me.onBeginPlace_Export_Core_VirmaniDelegate, New Object() {FirmaID, ZagID}, Me.onEndPlace_Export_Core_VirmaniDelegate, Me.onPlace_Export_Core_VirmaniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking FirmaID and ZagID and returning bytes from the channel's
        ''' Place_Export_Core_Fin operation.
        ''' </summary>
        Public Function Place_Export_Core_Fin(ByVal FirmaID As String, ByVal ZagID As Integer) As Byte() Implements LineWin.SolreRel.ISolreRel.Place_Export_Core_Fin
            Return MyBase.Channel.Place_Export_Core_Fin(FirmaID, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlace_Export_Core_Fin(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlace_Export_Core_Fin
            Return MyBase.Channel.BeginPlace_Export_Core_Fin(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlace_Export_Core_Fin(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndPlace_Export_Core_Fin
            Return MyBase.Channel.EndPlace_Export_Core_Fin(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID at 0 and ZagID at 1, where ZagID is unboxed to Integer.
        ''' </summary>
        Private Function OnBeginPlace_Export_Core_Fin(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPlace_Export_Core_Fin(FirmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndPlace_Export_Core_Fin(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Byte() = Me.EndPlace_Export_Core_Fin(result)
            ' A one-slot results array carries the bytes at index 0.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Place_Export_Core_FinCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPlace_Export_Core_FinCompleted(ByVal state As Object)
            If (Not (Me.Place_Export_Core_FinCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Place_Export_Core_FinCompleted(Me, New Place_Export_Core_FinCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Place_Export_Core_FinAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.Place_Export_Core_FinAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        Public Overloads Sub Place_Export_Core_FinAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPlace_Export_Core_FinDelegate Is Nothing) Then
                Me.onBeginPlace_Export_Core_FinDelegate = AddressOf Me.OnBeginPlace_Export_Core_Fin
            End If
            If (Me.onEndPlace_Export_Core_FinDelegate Is Nothing) Then
                Me.onEndPlace_Export_Core_FinDelegate = AddressOf Me.OnEndPlace_Export_Core_Fin
            End If
            If (Me.onPlace_Export_Core_FinCompletedDelegate Is Nothing) Then
                Me.onPlace_Export_Core_FinCompletedDelegate = AddressOf Me.OnPlace_Export_Core_FinCompleted
            End If
            ' The array order {FirmaID, ZagID} must stay aligned with
            ' OnBeginPlace_Export_Core_Fin.
            MyBase.InvokeAsync(Me.onBeginPlace_Export_Core_FinDelegate, New Object() {FirmaID, ZagID}, Me.onEndPlace_Export_Core_FinDelegate, Me.onPlace_Export_Core_FinCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the export calls, this blocking call returns a DataSet rather than bytes for the
        ''' given FirmaID and ZagID.
        ''' </summary>
        Public Function Place_ListaPoslanihNeposlanihEmailovia(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Place_ListaPoslanihNeposlanihEmailovia
            Return MyBase.Channel.Place_ListaPoslanihNeposlanihEmailovia(FirmaID, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPlace_ListaPoslanihNeposlanihEmailovia(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginPlace_ListaPoslanihNeposlanihEmailovia
            Return MyBase.Channel.BeginPlace_ListaPoslanihNeposlanihEmailovia(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPlace_ListaPoslanihNeposlanihEmailovia(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndPlace_ListaPoslanihNeposlanihEmailovia
            ' Returns the DataSet produced by a call started with
            ' BeginPlace_ListaPoslanihNeposlanihEmailovia.
            Return MyBase.Channel.EndPlace_ListaPoslanihNeposlanihEmailovia(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID at index 0 and ZagID at index 1 from the array packed by the Async
        ''' overload.
        ''' </summary>
        Private Function OnBeginPlace_ListaPoslanihNeposlanihEmailovia(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPlace_ListaPoslanihNeposlanihEmailovia(FirmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndPlace_ListaPoslanihNeposlanihEmailovia(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPlace_ListaPoslanihNeposlanihEmailovia(result)
            ' The DataSet is the sole result, so it sits at index 0 of Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Place_ListaPoslanihNeposlanihEmailoviaCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnPlace_ListaPoslanihNeposlanihEmailoviaCompleted(ByVal state As Object)
            If (Not (Me.Place_ListaPoslanihNeposlanihEmailoviaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Place_ListaPoslanihNeposlanihEmailoviaCompleted(Me, New Place_ListaPoslanihNeposlanihEmailoviaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Place_ListaPoslanihNeposlanihEmailoviaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.Place_ListaPoslanihNeposlanihEmailoviaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        Public Overloads Sub Place_ListaPoslanihNeposlanihEmailoviaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPlace_ListaPoslanihNeposlanihEmailoviaDelegate Is Nothing) Then
                Me.onBeginPlace_ListaPoslanihNeposlanihEmailoviaDelegate = AddressOf Me.OnBeginPlace_ListaPoslanihNeposlanihEmailovia
            End If
            If (Me.onEndPlace_ListaPoslanihNeposlanihEmailoviaDelegate Is Nothing) Then
                Me.onEndPlace_ListaPoslanihNeposlanihEmailoviaDelegate = AddressOf Me.OnEndPlace_ListaPoslanihNeposlanihEmailovia
            End If
            If (Me.onPlace_ListaPoslanihNeposlanihEmailoviaCompletedDelegate Is Nothing) Then
                Me.onPlace_ListaPoslanihNeposlanihEmailoviaCompletedDelegate = AddressOf Me.OnPlace_ListaPoslanihNeposlanihEmailoviaCompleted
            End If
            ' Packs {FirmaID, ZagID} for OnBeginPlace_ListaPoslanihNeposlanihEmailovia to unpack
            ' by position.
            MyBase.InvokeAsync(Me.onBeginPlace_ListaPoslanihNeposlanihEmailoviaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPlace_ListaPoslanihNeposlanihEmailoviaDelegate, Me.onPlace_ListaPoslanihNeposlanihEmailoviaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking FirmaID and Jezik and returning a DataSet, with sMessage passed
        ''' ByRef so a message set during the call reaches the caller.
        ''' </summary>
        Public Function Evidencija_PopulatePeriod(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Evidencija_PopulatePeriod
            Return MyBase.Channel.Evidencija_PopulatePeriod(FirmaID, Jezik, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEvidencija_PopulatePeriod(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginEvidencija_PopulatePeriod
            Return MyBase.Channel.BeginEvidencija_PopulatePeriod(FirmaID, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' In End, sMessage comes before the IAsyncResult, and it receives its value only here once
        ''' the call completes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEvidencija_PopulatePeriod(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndEvidencija_PopulatePeriod
            Return MyBase.Channel.EndEvidencija_PopulatePeriod(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads three positions: 0 is FirmaID, 1 is Jezik and 2 is sMessage. All three are String,
        ''' so a reordering in Evidencija_PopulatePeriodAsync would still run but feed values into
        ''' the wrong parameters.
        ''' </summary>
        Private Function OnBeginEvidencija_PopulatePeriod(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            ' This local copy of sMessage serves only as input, because the ByRef output is picked
            ' up in OnEndEvidencija_PopulatePeriod.
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginEvidencija_PopulatePeriod(FirmaID, Jezik, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndEvidencija_PopulatePeriod(ByVal result As System.IAsyncResult) As Object()
            ' Starts the ByRef output at Nothing, the default for String, before End fills it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndEvidencija_PopulatePeriod(sMessage, result)
            ' The message is at index 0 and the DataSet at index 1, the same layout the Statistika
            ' paths use with byte arrays.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Evidencija_PopulatePeriodCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnEvidencija_PopulatePeriodCompleted(ByVal state As Object)
            If (Not (Me.Evidencija_PopulatePeriodCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Evidencija_PopulatePeriodCompleted(Me, New Evidencija_PopulatePeriodCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Evidencija_PopulatePeriodAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String)
            Me.Evidencija_PopulatePeriodAsync(FirmaID, Jezik, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Evidencija_PopulatePeriodAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginEvidencija_PopulatePeriodDelegate Is Nothing) Then
                Me.onBeginEvidencija_PopulatePeriodDelegate = AddressOf Me.OnBeginEvidencija_PopulatePeriod
            End If
            If (Me.onEndEvidencija_PopulatePeriodDelegate Is Nothing) Then
                Me.onEndEvidencija_PopulatePeriodDelegate = AddressOf Me.OnEndEvidencija_PopulatePeriod
            End If
            If (Me.onEvidencija_PopulatePeriodCompletedDelegate Is Nothing) Then
                Me.onEvidencija_PopulatePeriodCompletedDelegate = AddressOf Me.OnEvidencija_PopulatePeriodCompleted
            End If
            ' The three strings are packed in the order FirmaID, Jezik, sMessage, which
            ' OnBeginEvidencija_PopulatePeriod relies on.
            MyBase.InvokeAsync(Me.onBeginEvidencija_PopulatePeriodDelegate, New Object() {FirmaID, Jezik, sMessage}, Me.onEndEvidencija_PopulatePeriodDelegate, Me.onEvidencija_PopulatePeriodCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that adds PlacePravo, a Short, to the inputs of Evidencija_PopulatePeriod.
        ''' It returns a DataSet and writes any message back through the ByRef sMessage.
        ''' </summary>
        Public Function Evidencija_PopulateOdjel(ByVal FirmaID As String, ByVal Jezik As String, ByVal PlacePravo As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Evidencija_PopulateOdjel
            Return MyBase.Channel.Evidencija_PopulateOdjel(FirmaID, Jezik, PlacePravo, sMessage)
        End Function
        
    End Class
    
End Namespace
