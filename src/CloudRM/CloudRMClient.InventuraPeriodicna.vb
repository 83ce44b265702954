' Extends the CloudRM service client with operations that can each be called three ways: a
' blocking call on the base class channel, a Begin/End pair on that channel, or an event-based
' XxxAsync call. For the event-based form, XxxAsync binds three private handlers on first use and
' hands them to ClientBase.InvokeAsync. InvokeAsync calls OnBeginXxx with the boxed argument
' array, then OnEndXxx when the reply arrives, then OnXxxCompleted with the packed results.
' OnXxxCompleted wraps those results in typed event args and raises XxxCompleted. The handler
' fields belong to the instance and are shared by every call of one operation. The order of values
' in each argument array must match the indexes its begin handler reads.
Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' The begin and end adapters for the Nova operation stay Nothing until the first
        ''' InventuraPeriodicna_NovaAsync call binds them. Each pair of fields below uses the same
        ''' pattern for its own operation.
        ''' </summary>
        Private onBeginInventuraPeriodicna_NovaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).BeginOperationDelegate
        
        Private onEndInventuraPeriodicna_NovaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).EndOperationDelegate
        
        Private onBeginInventuraPeriodicna_BrisiZagDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).BeginOperationDelegate
        
        Private onEndInventuraPeriodicna_BrisiZagDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).EndOperationDelegate
        
        Private onBeginInventuraPeriodicna_BrisiStaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).BeginOperationDelegate
        
        Private onEndInventuraPeriodicna_BrisiStaDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).EndOperationDelegate
        
        Private onBeginInventuraPeriodicna_SnimiSveDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).BeginOperationDelegate
        
        Private onEndInventuraPeriodicna_SnimiSveDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).EndOperationDelegate
        
        Private onBeginSigurica_NCDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).BeginOperationDelegate
        
        Private onEndSigurica_NCDelegate As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).EndOperationDelegate
        
        ''' <summary>
        ''' InvokeAsync calls this when a Nova call finishes. state holds the base class completion
        ''' args: the results array, any error, the cancelled flag and the caller's userState, all
        ''' copied into the typed event args.
        ''' </summary>
        Private Sub OnInventuraPeriodicna_NovaCompleted(ByVal state As Object)
            ' This tests the event's hidden backing field. When no handler is attached, the result
            ' and any error are not reported anywhere.
            If (Not (Me.InventuraPeriodicna_NovaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent InventuraPeriodicna_NovaCompleted(Me, New InventuraPeriodicna_NovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_NovaAsync(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal sMessage As String)
            ' userState is passed as Nothing, so a completed handler cannot use UserState to tell
            ' overlapping Nova calls apart.
            Me.InventuraPeriodicna_NovaAsync(Firma, Datum, Skladiste, Vrsta_1SveSifre_2NizSifriDT, DS_SIFRA, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_NovaAsync(ByVal Firma As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta_1SveSifre_2NizSifriDT As Short, ByVal DS_SIFRA As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate is created once per client instance and then reused by later calls of
            ' the same operation.
            If (Me.onBeginInventuraPeriodicna_NovaDelegate Is Nothing) Then
                Me.onBeginInventuraPeriodicna_NovaDelegate = AddressOf Me.OnBeginInventuraPeriodicna_Nova
            End If
            If (Me.onEndInventuraPeriodicna_NovaDelegate Is Nothing) Then
                Me.onEndInventuraPeriodicna_NovaDelegate = AddressOf Me.OnEndInventuraPeriodicna_Nova
            End If
            If (Me.onInventuraPeriodicna_NovaCompletedDelegate Is Nothing) Then
                Me.onInventuraPeriodicna_NovaCompletedDelegate = AddressOf Me.OnInventuraPeriodicna_NovaCompleted
            End If
            ' The six values are boxed in this order, so the Nova begin adapter must read them
            ' back by the same indexes, for example Datum at 1 and DS_SIFRA at 4.
            Me.InvokeAsync(Me.onBeginInventuraPeriodicna_NovaDelegate, New Object() {Firma, Datum, Skladiste, Vrsta_1SveSifre_2NizSifriDT, DS_SIFRA, sMessage}, Me.onEndInventuraPeriodicna_NovaDelegate, Me.onInventuraPeriodicna_NovaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function InventuraPeriodicna_BrisiZag(ByVal Firma As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short) As String Implements LineWin.CloudRM.ICloudRM.InventuraPeriodicna_BrisiZag
            ' This blocks the calling thread until the service returns the reply string. A fault
            ' or communication error is thrown straight to the caller.
            Return MyBase.Channel.InventuraPeriodicna_BrisiZag(Firma, Dok, DatDok, Skladiste)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventuraPeriodicna_BrisiZag(ByVal Firma As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginInventuraPeriodicna_BrisiZag
            ' This starts the call on the channel and returns at once. callback runs when the
            ' reply is ready, and asyncState comes back on the returned IAsyncResult.
            Return MyBase.Channel.BeginInventuraPeriodicna_BrisiZag(Firma, Dok, DatDok, Skladiste, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventuraPeriodicna_BrisiZag(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndInventuraPeriodicna_BrisiZag
            ' This must receive the IAsyncResult from the matching Begin call. The reply string,
            ' or the service error, surfaces here.
            Return MyBase.Channel.EndInventuraPeriodicna_BrisiZag(result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this adapter with the boxed arguments. It unboxes them by position and
        ''' forwards them to the public Begin method, passing on the base class's callback so that
        ''' the end adapter runs later.
        ''' </summary>
        Private Function OnBeginInventuraPeriodicna_BrisiZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0 to 3 follow the array built in InventuraPeriodicna_BrisiZagAsync.
            ' Reordering that array would move values into the wrong variables.
            Dim Firma As String = CType(inValues(0),String)
            Dim Dok As String = CType(inValues(1),String)
            Dim DatDok As Date = CType(inValues(2),Date)
            Dim Skladiste As Short = CType(inValues(3),Short)
            Return Me.BeginInventuraPeriodicna_BrisiZag(Firma, Dok, DatDok, Skladiste, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single reply string is packed into a one-element array, which InvokeAsync later
        ''' hands on as e.Results. The reply therefore sits at index 0.
        ''' </summary>
        Private Function OnEndInventuraPeriodicna_BrisiZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndInventuraPeriodicna_BrisiZag(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnInventuraPeriodicna_BrisiZagCompleted(ByVal state As Object)
            ' With no subscriber the completion is dropped, and the reply string or error never
            ' reaches any code.
            If (Not (Me.InventuraPeriodicna_BrisiZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent InventuraPeriodicna_BrisiZagCompleted(Me, New InventuraPeriodicna_BrisiZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_BrisiZagAsync(ByVal Firma As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short)
            ' This overload supplies Nothing as userState and otherwise behaves like the full
            ' overload.
            Me.InventuraPeriodicna_BrisiZagAsync(Firma, Dok, DatDok, Skladiste, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_BrisiZagAsync(ByVal Firma As String, ByVal Dok As String, ByVal DatDok As Date, ByVal Skladiste As Short, ByVal userState As Object)
            ' The three handlers are bound on the first call only. Later calls reuse the same
            ' delegates, so overlapping calls share them and are told apart only by userState.
            If (Me.onBeginInventuraPeriodicna_BrisiZagDelegate Is Nothing) Then
                Me.onBeginInventuraPeriodicna_BrisiZagDelegate = AddressOf Me.OnBeginInventuraPeriodicna_BrisiZag
            End If
            If (Me.onEndInventuraPeriodicna_BrisiZagDelegate Is Nothing) Then
                Me.onEndInventuraPeriodicna_BrisiZagDelegate = AddressOf Me.OnEndInventuraPeriodicna_BrisiZag
            End If
            If (Me.onInventuraPeriodicna_BrisiZagCompletedDelegate Is Nothing) Then
                Me.onInventuraPeriodicna_BrisiZagCompletedDelegate = AddressOf Me.OnInventuraPeriodicna_BrisiZagCompleted
            End If
            ' For example, BrisiZagAsync("F1", "D7", d, 3, tag) boxes {"F1", "D7", d, 3}. The
            ' begin adapter then reads Dok from index 1 and Skladiste from index 3, and tag
            ' reaches the completed event as UserState.
            Me.InvokeAsync(Me.onBeginInventuraPeriodicna_BrisiZagDelegate, New Object() {Firma, Dok, DatDok, Skladiste}, Me.onEndInventuraPeriodicna_BrisiZagDelegate, Me.onInventuraPeriodicna_BrisiZagCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function InventuraPeriodicna_BrisiSta(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudRM.ICloudRM.InventuraPeriodicna_BrisiSta
            ' This is a blocking call that sends only the two values, Firma and ID, and returns
            ' the service's reply string.
            Return MyBase.Channel.InventuraPeriodicna_BrisiSta(Firma, ID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventuraPeriodicna_BrisiSta(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginInventuraPeriodicna_BrisiSta
            Return MyBase.Channel.BeginInventuraPeriodicna_BrisiSta(Firma, ID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventuraPeriodicna_BrisiSta(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndInventuraPeriodicna_BrisiSta
            Return MyBase.Channel.EndInventuraPeriodicna_BrisiSta(result)
        End Function
        
        ''' <summary>
        ''' There are two positional values here: Firma at index 0 and ID at index 1.
        ''' </summary>
        Private Function OnBeginInventuraPeriodicna_BrisiSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginInventuraPeriodicna_BrisiSta(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This wraps the BrisiSta reply so that the completed handler finds it at e.Results index
        ''' 0.
        ''' </summary>
        Private Function OnEndInventuraPeriodicna_BrisiSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndInventuraPeriodicna_BrisiSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' This is raised through the base class's completion path, carrying the reply, error,
        ''' cancelled flag and userState of the call.
        ''' </summary>
        Private Sub OnInventuraPeriodicna_BrisiStaCompleted(ByVal state As Object)
            If (Not (Me.InventuraPeriodicna_BrisiStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent InventuraPeriodicna_BrisiStaCompleted(Me, New InventuraPeriodicna_BrisiStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_BrisiStaAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.InventuraPeriodicna_BrisiStaAsync(Firma, ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_BrisiStaAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            ' The lazy binding follows the same pattern as the other operations, with one delegate
            ' per stage for BrisiSta.
            If (Me.onBeginInventuraPeriodicna_BrisiStaDelegate Is Nothing) Then
                Me.onBeginInventuraPeriodicna_BrisiStaDelegate = AddressOf Me.OnBeginInventuraPeriodicna_BrisiSta
            End If
            If (Me.onEndInventuraPeriodicna_BrisiStaDelegate Is Nothing) Then
                Me.onEndInventuraPeriodicna_BrisiStaDelegate = AddressOf Me.OnEndInventuraPeriodicna_BrisiSta
            End If
            If (Me.onInventuraPeriodicna_BrisiStaCompletedDelegate Is Nothing) Then
                Me.onInventuraPeriodicna_BrisiStaCompletedDelegate = AddressOf Me.OnInventuraPeriodicna_BrisiStaCompleted
            End If
            ' Calling InventuraPeriodicna_BrisiStaAsync("F1", 42) builds {"F1", 42}. The begin
            ' adapter reads Firma = "F1" from index 0 and ID = 42 from index 1.
            Me.InvokeAsync(Me.onBeginInventuraPeriodicna_BrisiStaDelegate, New Object() {Firma, ID}, Me.onEndInventuraPeriodicna_BrisiStaDelegate, Me.onInventuraPeriodicna_BrisiStaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function InventuraPeriodicna_SnimiSve(ByVal Firma As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudRM.ICloudRM.InventuraPeriodicna_SnimiSve
            ' The DataSet is passed to the channel along with Firma, and the call blocks until the
            ' reply string arrives.
            Return MyBase.Channel.InventuraPeriodicna_SnimiSve(Firma, DS)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginInventuraPeriodicna_SnimiSve(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginInventuraPeriodicna_SnimiSve
            Return MyBase.Channel.BeginInventuraPeriodicna_SnimiSve(Firma, DS, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndInventuraPeriodicna_SnimiSve(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndInventuraPeriodicna_SnimiSve
            Return MyBase.Channel.EndInventuraPeriodicna_SnimiSve(result)
        End Function
        
        ''' <summary>
        ''' This unpacks the two-value array from InventuraPeriodicna_SnimiSveAsync and starts the
        ''' channel call.
        ''' </summary>
        Private Function OnBeginInventuraPeriodicna_SnimiSve(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' The DataSet is read from index 1. If the array order in the Async method changed,
            ' this cast would receive the wrong value.
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginInventuraPeriodicna_SnimiSve(Firma, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply string becomes the only element of the results array.
        ''' </summary>
        Private Function OnEndInventuraPeriodicna_SnimiSve(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndInventuraPeriodicna_SnimiSve(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' This hands the SnimiSve results to subscribers of InventuraPeriodicna_SnimiSveCompleted,
        ''' and only when at least one handler is attached.
        ''' </summary>
        Private Sub OnInventuraPeriodicna_SnimiSveCompleted(ByVal state As Object)
            If (Not (Me.InventuraPeriodicna_SnimiSveCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent InventuraPeriodicna_SnimiSveCompleted(Me, New InventuraPeriodicna_SnimiSveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_SnimiSveAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet)
            ' userState defaults to Nothing in this overload.
            Me.InventuraPeriodicna_SnimiSveAsync(Firma, DS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InventuraPeriodicna_SnimiSveAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            ' These handlers are bound on the first call and kept in the instance fields for later
            ' calls.
            If (Me.onBeginInventuraPeriodicna_SnimiSveDelegate Is Nothing) Then
                Me.onBeginInventuraPeriodicna_SnimiSveDelegate = AddressOf Me.OnBeginInventuraPeriodicna_SnimiSve
            End If
            If (Me.onEndInventuraPeriodicna_SnimiSveDelegate Is Nothing) Then
                Me.onEndInventuraPeriodicna_SnimiSveDelegate = AddressOf Me.OnEndInventuraPeriodicna_SnimiSve
            End If
            If (Me.onInventuraPeriodicna_SnimiSveCompletedDelegate Is Nothing) Then
                Me.onInventuraPeriodicna_SnimiSveCompletedDelegate = AddressOf Me.OnInventuraPeriodicna_SnimiSveCompleted
            End If
            ' The argument order is {Firma, DS}, matching indexes 0 and 1 in
            ' OnBeginInventuraPeriodicna_SnimiSve.
            Me.InvokeAsync(Me.onBeginInventuraPeriodicna_SnimiSveDelegate, New Object() {Firma, DS}, Me.onEndInventuraPeriodicna_SnimiSveDelegate, Me.onInventuraPeriodicna_SnimiSveCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Sigurica_NC(ByVal FirmaID As String) As String Implements LineWin.CloudRM.ICloudRM.Sigurica_NC
            ' This is a blocking call with a single FirmaID argument that returns the service's
            ' reply string.
            Return MyBase.Channel.Sigurica_NC(FirmaID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSigurica_NC(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginSigurica_NC
            Return MyBase.Channel.BeginSigurica_NC(FirmaID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSigurica_NC(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndSigurica_NC
            Return MyBase.Channel.EndSigurica_NC(result)
        End Function
        
        ''' <summary>
        ''' The array has only one value, FirmaID at index 0.
        ''' </summary>
        Private Function OnBeginSigurica_NC(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginSigurica_NC(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The reply string is wrapped in a one-element array for e.Results.
        ''' </summary>
        Private Function OnEndSigurica_NC(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSigurica_NC(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The Sigurica_NC results are delivered only if a handler is attached to
        ''' Sigurica_NCCompleted.
        ''' </summary>
        Private Sub OnSigurica_NCCompleted(ByVal state As Object)
            If (Not (Me.Sigurica_NCCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Sigurica_NCCompleted(Me, New Sigurica_NCCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Sigurica_NCAsync(ByVal FirmaID As String)
            ' userState is passed as Nothing.
            Me.Sigurica_NCAsync(FirmaID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Sigurica_NCAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' The handlers for Sigurica_NC are bound on the first call and reused afterwards.
            If (Me.onBeginSigurica_NCDelegate Is Nothing) Then
                Me.onBeginSigurica_NCDelegate = AddressOf Me.OnBeginSigurica_NC
            End If
            If (Me.onEndSigurica_NCDelegate Is Nothing) Then
                Me.onEndSigurica_NCDelegate = AddressOf Me.OnEndSigurica_NC
            End If
            If (Me.onSigurica_NCCompletedDelegate Is Nothing) Then
                Me.onSigurica_NCCompletedDelegate = AddressOf Me.OnSigurica_NCCompleted
            End If
            ' For example, Sigurica_NCAsync("F1", tag) boxes {"F1"}. The begin adapter reads
            ' FirmaID from index 0, and tag returns as UserState in the completed event.
            Me.InvokeAsync(Me.onBeginSigurica_NCDelegate, New Object() {FirmaID}, Me.onEndSigurica_NCDelegate, Me.onSigurica_NCCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
