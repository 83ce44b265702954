' Exposes remote service operations on a WCF client by forwarding each call to the typed channel
' that ClientBase manages. Each operation comes in up to three calling styles: a blocking call, a
' Begin/End pair, and an event-based Async method. The Async style runs through
' ClientBase.InvokeAsync, which takes an OnBegin helper, an OnEnd helper and an OnCompleted helper
' for that operation. OnBegin unpacks a positional argument array. OnEnd packs the outputs into a
' result array. OnCompleted turns those results into a typed Completed event. The argument and
' result arrays are matched only by position, so the packing and unpacking orders must stay in
' step.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel

Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of ICloudRM)
        
        ''' <summary>
        ''' Blocks until the service replies. The ByRef sMessage is overwritten with the message
        ''' returned by the service, and the returned DataSet is the report data.
        ''' </summary>
        Public Function PrintReports_Labele(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRM.PrintReports_Labele
            Return MyBase.Channel.PrintReports_Labele(FirmaID, DSSource, Sklad, VS, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking, using the asynchronous programming model. The result
        ''' can only be collected by passing the returned IAsyncResult to EndPrintReports_Labele.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintReports_Labele(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintReports_Labele
            Return MyBase.Channel.BeginPrintReports_Labele(FirmaID, DSSource, Sklad, VS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginPrintReports_Labele and writes the service's message
        ''' into sMessage. Any fault or communication error from the call surfaces here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintReports_Labele(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintReports_Labele
            Return MyBase.Channel.EndPrintReports_Labele(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the positional array built in PrintReports_LabeleAsync: index 0 FirmaID, 1
        ''' DSSource, 2 Sklad, 3 VS, 4 sMessage. For example, {"F1", ds, 3S, 1S, ""} becomes Sklad =
        ''' 3 and VS = 1.
        ''' </summary>
        Private Function OnBeginPrintReports_Labele(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String
            FirmaID = CType(inValues(0),String)
            Dim DSSource As System.Data.DataSet
            DSSource = CType(inValues(1),System.Data.DataSet)
            Dim Sklad As Short
            Sklad = CType(inValues(2),Short)
            Dim VS As Short
            VS = CType(inValues(3),Short)
            Dim sMessage As String
            sMessage = CType(inValues(4),String)
            ' Calls through the interface so that the Begin method shown above is the one used.
            Return CType(Me,ICloudRM).BeginPrintReports_Labele(FirmaID, DSSource, Sklad, VS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the outputs into the array that InvokeAsync passes to the Completed handler: index
        ''' 0 is the message and index 1 is the DataSet.
        ''' </summary>
        Private Function OnEndPrintReports_Labele(ByVal result As System.IAsyncResult) As Object()
            ' Gives the ByRef output slot a starting value, which is the default for String,
            ' before End fills it in.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = CType(Me,ICloudRM).EndPrintReports_Labele(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes. The state argument is the completion data
        ''' prepared by InvokeAsync.
        ''' </summary>
        Private Sub OnPrintReports_LabeleCompleted(ByVal state As Object)
            ' When no handler is attached, the results and any error are dropped without being
            ' reported.
            If (Not (Me.PrintReports_LabeleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Passes the raw result array, the error, the cancellation flag and the caller's
                ' user state through unchanged. The typed event args then read the message and
                ' DataSet out of that array.
                RaiseEvent PrintReports_LabeleCompleted(Me, New PrintReports_LabeleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state, so handlers receive Nothing as UserState.
        ''' </summary>
        Public Overloads Sub PrintReports_LabeleAsync(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByVal sMessage As String)
            PrintReports_LabeleAsync(FirmaID, DSSource, Sklad, VS, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Here sMessage is passed ByVal, so the caller gets the service's updated message only
        ''' through the Completed event's results, not through this argument.
        ''' </summary>
        Public Overloads Sub PrintReports_LabeleAsync(ByVal FirmaID As String, ByVal DSSource As System.Data.DataSet, ByVal Sklad As Short, ByVal VS As Short, ByVal sMessage As String, ByVal userState As Object)
            ' The three helper delegates are created on first use and cached on the instance, so
            ' later calls reuse them.
            If (Me.onBeginPrintReports_LabeleDelegate Is Nothing) Then
                Me.onBeginPrintReports_LabeleDelegate = AddressOf Me.OnBeginPrintReports_Labele
            End If
            If (Me.onEndPrintReports_LabeleDelegate Is Nothing) Then
                Me.onEndPrintReports_LabeleDelegate = AddressOf Me.OnEndPrintReports_Labele
            End If
            If (Me.onPrintReports_LabeleCompletedDelegate Is Nothing) Then
                Me.onPrintReports_LabeleCompletedDelegate = AddressOf Me.OnPrintReports_LabeleCompleted
            End If
            ' The argument array's order must match the indexes read in
            ' OnBeginPrintReports_Labele, or the casts there will fail or assign values to the
            ' wrong parameters.
            MyBase.InvokeAsync(Me.onBeginPrintReports_LabeleDelegate, New Object() {FirmaID, DSSource, Sklad, VS, sMessage}, Me.onEndPrintReports_LabeleDelegate, Me.onPrintReports_LabeleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. ZagID selects the data on the service side, the returned DataSet carries
        ''' the result, and sMessage receives the service's message.
        ''' </summary>
        Public Function Narudzba_Excel(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRM.Narudzba_Excel
            Return MyBase.Channel.Narudzba_Excel(FirmaID, ZagID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzba_Excel(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginNarudzba_Excel
            Return MyBase.Channel.BeginNarudzba_Excel(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzba_Excel(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndNarudzba_Excel
            Return MyBase.Channel.EndNarudzba_Excel(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as FirmaID, 1 as ZagID and 2 as sMessage, matching the array built in
        ''' Narudzba_ExcelAsync.
        ''' </summary>
        Private Function OnBeginNarudzba_Excel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String
            FirmaID = CType(inValues(0),String)
            Dim ZagID As Integer
            ZagID = CType(inValues(1),Integer)
            Dim sMessage As String
            sMessage = CType(inValues(2),String)
            Return CType(Me,ICloudRM).BeginNarudzba_Excel(FirmaID, ZagID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result array holds the message at index 0 and the DataSet at index 1. This is the
        ''' same layout the PrintReports_Labele path uses.
        ''' </summary>
        Private Function OnEndNarudzba_Excel(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = CType(Me,ICloudRM).EndNarudzba_Excel(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Narudzba_ExcelCompleted only when a handler is subscribed. Otherwise the outcome
        ''' of the call is discarded.
        ''' </summary>
        Private Sub OnNarudzba_ExcelCompleted(ByVal state As Object)
            If (Not (Me.Narudzba_ExcelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Narudzba_ExcelCompleted(Me, New Narudzba_ExcelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Narudzba_ExcelAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String)
            Narudzba_ExcelAsync(FirmaID, ZagID, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the helper delegates on first use, then queues the call through InvokeAsync with
        ''' arguments in the order {FirmaID, ZagID, sMessage}.
        ''' </summary>
        Public Overloads Sub Narudzba_ExcelAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginNarudzba_ExcelDelegate Is Nothing) Then
                Me.onBeginNarudzba_ExcelDelegate = AddressOf Me.OnBeginNarudzba_Excel
            End If
            If (Me.onEndNarudzba_ExcelDelegate Is Nothing) Then
                Me.onEndNarudzba_ExcelDelegate = AddressOf Me.OnEndNarudzba_Excel
            End If
            If (Me.onNarudzba_ExcelCompletedDelegate Is Nothing) Then
                Me.onNarudzba_ExcelCompletedDelegate = AddressOf Me.OnNarudzba_ExcelCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginNarudzba_ExcelDelegate, New Object() {FirmaID, ZagID, sMessage}, Me.onEndNarudzba_ExcelDelegate, Me.onNarudzba_ExcelCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the DataSet to the service and returns the service's Integer
        ''' reply. This operation has no message output.
        ''' </summary>
        Public Function Rok_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet) As Integer Implements ICloudRM.Rok_Snimi
            Return MyBase.Channel.Rok_Snimi(Firma, DS)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRok_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginRok_Snimi
            Return MyBase.Channel.BeginRok_Snimi(Firma, DS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRok_Snimi(ByVal result As System.IAsyncResult) As Integer Implements ICloudRM.EndRok_Snimi
            Return MyBase.Channel.EndRok_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks index 0 as Firma and index 1 as DS, the two-element order built in
        ''' Rok_SnimiAsync.
        ''' </summary>
        Private Function OnBeginRok_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String
            Firma = CType(inValues(0),String)
            Dim DS As System.Data.DataSet
            DS = CType(inValues(1),System.Data.DataSet)
            Return CType(Me,ICloudRM).BeginRok_Snimi(Firma, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no ByRef output, the result array has a single element, which is the Integer reply
        ''' at index 0.
        ''' </summary>
        Private Function OnEndRok_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = CType(Me,ICloudRM).EndRok_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the one-element result array to the typed event args when a handler is
        ''' attached. Without a handler, nothing is raised.
        ''' </summary>
        Private Sub OnRok_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Rok_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Rok_SnimiCompleted(Me, New Rok_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without user state. It passes Nothing so that both overloads share one code
        ''' path.
        ''' </summary>
        Public Overloads Sub Rok_SnimiAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet)
            Rok_SnimiAsync(Firma, DS, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate caching and positional packing as the other Async
        ''' methods, with the array {Firma, DS}.
        ''' </summary>
        Public Overloads Sub Rok_SnimiAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginRok_SnimiDelegate Is Nothing) Then
                Me.onBeginRok_SnimiDelegate = AddressOf Me.OnBeginRok_Snimi
            End If
            If (Me.onEndRok_SnimiDelegate Is Nothing) Then
                Me.onEndRok_SnimiDelegate = AddressOf Me.OnEndRok_Snimi
            End If
            If (Me.onRok_SnimiCompletedDelegate Is Nothing) Then
                Me.onRok_SnimiCompletedDelegate = AddressOf Me.OnRok_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRok_SnimiDelegate, New Object() {Firma, DS}, Me.onEndRok_SnimiDelegate, Me.onRok_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. FazID and xSortirano are passed to the service as given, the DataSet
        ''' comes back as the return value, and the service's message comes back in sMessage.
        ''' </summary>
        Public Function PrintZaostaci(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRM.PrintZaostaci
            Return MyBase.Channel.PrintZaostaci(FirmaID, FazID, xSortirano, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The IAsyncResult it returns must be given to
        ''' EndPrintZaostaci to get the DataSet and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintZaostaci(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintZaostaci
            Return MyBase.Channel.BeginPrintZaostaci(FirmaID, FazID, xSortirano, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the pending call, fills sMessage from the reply, and rethrows any failure that
        ''' happened during the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintZaostaci(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintZaostaci
            Return MyBase.Channel.EndPrintZaostaci(sMessage, result)
        End Function
        
    End Class
End Namespace
