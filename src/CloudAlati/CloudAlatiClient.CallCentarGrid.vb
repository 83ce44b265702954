' Forwards two remote service operations, CallCentar_PopulateGrid and CallCentar_Snimi, to the
' channel held by the WCF ClientBase. Each operation is offered as a blocking call and as a
' Begin/End pair that passes the IAsyncResult straight through. CallCentar_PopulateGrid also has
' an event-based form. In it, CallCentar_PopulateGridAsync hands cached delegates to
' ClientBase.InvokeAsync, which calls the Begin adapter, then the End adapter, then the completion
' handler that raises the completed event. The adapters rely on a fixed argument order, FirmaID
' then Godina, in the object arrays they exchange.
Option Strict On
Option Explicit On


Namespace CloudAlati
   
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' Adapter passed to InvokeAsync. It is created lazily on the first
        ''' CallCentar_PopulateGridAsync call and reused by every later call on this client.
        ''' </summary>
        Private onBeginCallCentar_PopulateGridDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).BeginOperationDelegate
        
        Private onEndCallCentar_PopulateGridDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).EndOperationDelegate
        
        Public Function CallCentar_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CallCentar_PopulateGrid
            ' Blocks the calling thread until the service replies. Channel faults and
            ' communication errors surface here as exceptions.
            Return MyBase.Channel.CallCentar_PopulateGrid(FirmaID, Godina)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCallCentar_PopulateGrid(ByVal FirmaID As String, ByVal Godina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCallCentar_PopulateGrid
            Return MyBase.Channel.BeginCallCentar_PopulateGrid(FirmaID, Godina, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCallCentar_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCallCentar_PopulateGrid
            ' Rethrows any service fault captured during the asynchronous call. On the event-based
            ' path, ClientBase catches it and reports it through the completed event's Error
            ' instead.
            Return MyBase.Channel.EndCallCentar_PopulateGrid(result)
        End Function
        
        Private Function OnBeginCallCentar_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The values arrive in the array packed by CallCentar_PopulateGridAsync. Index 0 must
            ' be FirmaID and index 1 Godina; if the order or types change, CType throws.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Return Me.BeginCallCentar_PopulateGrid(FirmaID, Godina, callback, asyncState)
        End Function
        
        Private Function OnEndCallCentar_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCallCentar_PopulateGrid(result)
            ' The result is wrapped in a one-element array because InvokeAsync carries results as
            ' Object(). The completed event args receive this array as their Results.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCallCentar_PopulateGridCompleted(ByVal state As Object)
            ' With no subscriber, the result is discarded, including any error or cancellation.
            If (Not (Me.CallCentar_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CallCentar_PopulateGridCompleted(Me, New LineWin.CloudAlati.CallCentar_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CallCentar_PopulateGridAsync(ByVal FirmaID As String, ByVal Godina As Integer)
            ' Passes Nothing as userState, so several overlapping calls cannot be told apart by
            ' their state in the completed event.
            Me.CallCentar_PopulateGridAsync(FirmaID, Godina, Nothing)
        End Sub
        
        Public Overloads Sub CallCentar_PopulateGridAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal userState As Object)
            If (Me.onBeginCallCentar_PopulateGridDelegate Is Nothing) Then
                Me.onBeginCallCentar_PopulateGridDelegate = AddressOf Me.OnBeginCallCentar_PopulateGrid
            End If
            If (Me.onEndCallCentar_PopulateGridDelegate Is Nothing) Then
                Me.onEndCallCentar_PopulateGridDelegate = AddressOf Me.OnEndCallCentar_PopulateGrid
            End If
            If (Me.onCallCentar_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onCallCentar_PopulateGridCompletedDelegate = AddressOf Me.OnCallCentar_PopulateGridCompleted
            End If
            ' InvokeAsync runs the begin adapter with the packed arguments. Once the end adapter
            ' has produced results or an error, it calls the completion handler with them.
            MyBase.InvokeAsync(Me.onBeginCallCentar_PopulateGridDelegate, New Object() {FirmaID, Godina}, Me.onEndCallCentar_PopulateGridDelegate, Me.onCallCentar_PopulateGridCompletedDelegate, userState)
        End Sub
        
        Public Function CallCentar_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal Vrsta As String, ByVal Napomena As String, ByVal Opis As String, ByVal Zavrseno As Integer) As Integer Implements LineWin.CloudAlati.ICloudAlati.CallCentar_Snimi
            ' Returns the service's Integer unchanged; its meaning is decided by the service, not
            ' by this client.
            Return MyBase.Channel.CallCentar_Snimi(FirmaID, ID, Partner, Vrsta, Napomena, Opis, Zavrseno)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCallCentar_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal Vrsta As String, ByVal Napomena As String, ByVal Opis As String, ByVal Zavrseno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCallCentar_Snimi
            Return MyBase.Channel.BeginCallCentar_Snimi(FirmaID, ID, Partner, Vrsta, Napomena, Opis, Zavrseno, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCallCentar_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudAlati.ICloudAlati.EndCallCentar_Snimi
            ' Expects the IAsyncResult returned by BeginCallCentar_Snimi on this client. The
            ' Integer comes back from the channel as is.
            Return MyBase.Channel.EndCallCentar_Snimi(result)
        End Function
        
    End Class
    
End Namespace
