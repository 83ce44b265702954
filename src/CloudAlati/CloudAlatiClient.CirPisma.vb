' Client-side calls to a WCF service contract, where each operation can be reached in up to three
' ways: a blocking call, a Begin/End pair, and an event-based XxxAsync call. The blocking and
' Begin/End members pass their arguments straight to the base class Channel. For the event-based
' form, an XxxAsync overload fills three delegate fields on first use and passes them to
' ClientBase.InvokeAsync. InvokeAsync calls OnBeginXxx to unpack the packed argument array and
' start the call, then OnEndXxx to gather the return and ByRef values into a result array, then
' OnXxxCompleted to raise the typed completion event. The order of each argument array and result
' array is the link between these helpers, so it must be updated in step whenever a signature
' changes. Option Strict On is why every element read from an Object array goes through an
' explicit CType.
Option Strict On
Option Explicit On


Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' InvokeAsync uses this as the begin delegate for Log_GridAsync. inValues is the array
        ''' built there, so indexes 0 to 5 must keep the order Firma, Datum_01_01_1900alAll,
        ''' xLogEvent, xLogUserName, Godina, sMessage. The callback and asyncState are supplied by
        ''' InvokeAsync, not by the caller. They must be passed on unchanged so the base class can
        ''' route the completion back to OnEndLog_Grid.
        ''' </summary>
        Private Function OnBeginLog_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Datum_01_01_1900alAll As Date = CType(inValues(1),Date)
            Dim xLogEvent As String = CType(inValues(2),String)
            Dim xLogUserName As String = CType(inValues(3),String)
            ' Godina went into the array as a boxed Short from Log_GridAsync's Short parameter,
            ' and CType unboxes it here. Changing the parameter type there means changing this
            ' conversion too.
            Dim Godina As Short = CType(inValues(4),Short)
            ' The message is sent as an input. Whatever message comes back with the reply is
            ' collected later in OnEndLog_Grid through EndLog_Grid, not through this local.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginLog_Grid(Firma, Datum_01_01_1900alAll, xLogEvent, xLogUserName, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync runs this end delegate once the channel call has finished, and it captures
        ''' any exception thrown here into the completion's Error instead of letting it escape.
        ''' sMessage starts as the default String value (Nothing) from
        ''' GetDefaultValueForInitialization, is handed to EndLog_Grid, and is then placed in the
        ''' result. For a reply carrying message "OK" and data set ds, the array is {"OK", ds}: the
        ''' message at index 0 and the DataSet at index 1. That array becomes e.Results for the
        ''' completion.
        ''' </summary>
        Private Function OnEndLog_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndLog_Grid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this completion delegate through the AsyncOperation it created for the
        ''' call. Handlers therefore run on the synchronization context that was current when
        ''' Log_GridAsync was called, which in a WinForms or WPF app is the UI thread.
        ''' </summary>
        Private Sub OnLog_GridCompleted(ByVal state As Object)
            ' Log_GridCompletedEvent is the hidden backing delegate that VB generates for the
            ' Log_GridCompleted event. It is Nothing while no handler is attached, and in that
            ' case no event args are built.
            If (Not (Me.Log_GridCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that the base class builds for this
                ' call. It carries the Results array from OnEndLog_Grid, the Error from the call
                ' if there was one, the Cancelled flag, and the caller's userState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' The whole Results array is passed on, so the position of each value inside the
                ' typed args depends on the order chosen in OnEndLog_Grid.
                RaiseEvent Log_GridCompleted(Me, New Log_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload passes Nothing as user state, so completions of overlapping Log_Grid calls
        ''' cannot be told apart by UserState in the event handler.
        ''' </summary>
        Public Overloads Sub Log_GridAsync(ByVal Firma As String, ByVal Datum_01_01_1900alAll As Date, ByVal xLogEvent As String, ByVal xLogUserName As String, ByVal Godina As Short, ByVal sMessage As String)
            Me.Log_GridAsync(Firma, Datum_01_01_1900alAll, xLogEvent, xLogUserName, Godina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the event-based call and returns at once; the DataSet and message arrive only
        ''' through Log_GridCompleted. Each of the three delegates is created on the first call and
        ''' kept in its field, so later calls reuse the same instances.
        ''' </summary>
        Public Overloads Sub Log_GridAsync(ByVal Firma As String, ByVal Datum_01_01_1900alAll As Date, ByVal xLogEvent As String, ByVal xLogUserName As String, ByVal Godina As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginLog_GridDelegate Is Nothing) Then
                Me.onBeginLog_GridDelegate = AddressOf Me.OnBeginLog_Grid
            End If
            If (Me.onEndLog_GridDelegate Is Nothing) Then
                Me.onEndLog_GridDelegate = AddressOf Me.OnEndLog_Grid
            End If
            If (Me.onLog_GridCompletedDelegate Is Nothing) Then
                Me.onLog_GridCompletedDelegate = AddressOf Me.OnLog_GridCompleted
            End If
            ' OnBeginLog_Grid reads this array by index, so its order is binding. Godina goes in
            ' boxed as a Short, and sMessage goes in only as an input value.
            MyBase.InvokeAsync(Me.onBeginLog_GridDelegate, New Object() {Firma, Datum_01_01_1900alAll, xLogEvent, xLogUserName, Godina, sMessage}, Me.onEndLog_GridDelegate, Me.onLog_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that forwards to the channel and waits for the reply. Faults and
        ''' communication failures surface here as exceptions, not through an event.
        ''' </summary>
        Public Function CirPisma_Grid(ByVal Firma As String, ByVal xTrazi As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CirPisma_Grid
            Return MyBase.Channel.CirPisma_Grid(Firma, xTrazi)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pattern. EditorBrowsable Advanced hides it from
        ''' IntelliSense by default. Each IAsyncResult it returns must be passed to EndCirPisma_Grid
        ''' to obtain the DataSet or the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCirPisma_Grid(ByVal Firma As String, ByVal xTrazi As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCirPisma_Grid
            Return MyBase.Channel.BeginCirPisma_Grid(Firma, xTrazi, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the call if it has not finished yet, then returns the DataSet or rethrows the
        ''' failure. OnEndCirPisma_Grid calls it on the event-based path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCirPisma_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCirPisma_Grid
            Return MyBase.Channel.EndCirPisma_Grid(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma from index 0 and xTrazi from index 1 of the two-element array built in
        ''' CirPisma_GridAsync.
        ''' </summary>
        Private Function OnBeginCirPisma_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xTrazi As String = CType(inValues(1),String)
            Return Me.BeginCirPisma_Grid(Firma, xTrazi, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This operation has no ByRef parameter, so the result has a single element: e.Results(0)
        ''' is the DataSet, with no slot for a message.
        ''' </summary>
        Private Function OnEndCirPisma_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCirPisma_Grid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same shape as OnLog_GridCompleted. It raises CirPisma_GridCompleted only when a handler
        ''' is attached, and wraps the single-element Results in the typed args.
        ''' </summary>
        Private Sub OnCirPisma_GridCompleted(ByVal state As Object)
            If (Not (Me.CirPisma_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CirPisma_GridCompleted(Me, New CirPisma_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CirPisma_GridAsync(ByVal Firma As String, ByVal xTrazi As String)
            Me.CirPisma_GridAsync(Firma, xTrazi, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own set of three cached delegate fields, so starting this call
        ''' never touches the fields used by Log_Grid or the other operations.
        ''' </summary>
        Public Overloads Sub CirPisma_GridAsync(ByVal Firma As String, ByVal xTrazi As String, ByVal userState As Object)
            If (Me.onBeginCirPisma_GridDelegate Is Nothing) Then
                Me.onBeginCirPisma_GridDelegate = AddressOf Me.OnBeginCirPisma_Grid
            End If
            If (Me.onEndCirPisma_GridDelegate Is Nothing) Then
                Me.onEndCirPisma_GridDelegate = AddressOf Me.OnEndCirPisma_Grid
            End If
            If (Me.onCirPisma_GridCompletedDelegate Is Nothing) Then
                Me.onCirPisma_GridCompletedDelegate = AddressOf Me.OnCirPisma_GridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCirPisma_GridDelegate, New Object() {Firma, xTrazi}, Me.onEndCirPisma_GridDelegate, Me.onCirPisma_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking load of one record by the Integer ID. The DataSet returned by the channel is
        ''' passed back as it is.
        ''' </summary>
        Public Function CirPisma_Load(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CirPisma_Load
            Return MyBase.Channel.CirPisma_Load(Firma, ID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCirPisma_Load(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCirPisma_Load
            Return MyBase.Channel.BeginCirPisma_Load(Firma, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCirPisma_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCirPisma_Load
            Return MyBase.Channel.EndCirPisma_Load(result)
        End Function
        
        ''' <summary>
        ''' ID was boxed as an Integer in CirPisma_LoadAsync and CType unboxes it here. For example,
        ''' the array {"F", 42} yields Firma "F" and ID 42.
        ''' </summary>
        Private Function OnBeginCirPisma_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCirPisma_Load(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single result slot holds the DataSet, so e.Results(0) is what the completion args
        ''' receive.
        ''' </summary>
        Private Function OnEndCirPisma_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCirPisma_Load(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises CirPisma_LoadCompleted on the captured synchronization context, and only if a
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OnCirPisma_LoadCompleted(ByVal state As Object)
            If (Not (Me.CirPisma_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CirPisma_LoadCompleted(Me, New CirPisma_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CirPisma_LoadAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.CirPisma_LoadAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the three Load delegate fields on first use and starts the call. The result
        ''' reaches the caller only through CirPisma_LoadCompleted.
        ''' </summary>
        Public Overloads Sub CirPisma_LoadAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCirPisma_LoadDelegate Is Nothing) Then
                Me.onBeginCirPisma_LoadDelegate = AddressOf Me.OnBeginCirPisma_Load
            End If
            If (Me.onEndCirPisma_LoadDelegate Is Nothing) Then
                Me.onEndCirPisma_LoadDelegate = AddressOf Me.OnEndCirPisma_Load
            End If
            If (Me.onCirPisma_LoadCompletedDelegate Is Nothing) Then
                Me.onCirPisma_LoadCompletedDelegate = AddressOf Me.OnCirPisma_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCirPisma_LoadDelegate, New Object() {Firma, ID}, Me.onEndCirPisma_LoadDelegate, Me.onCirPisma_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save call with an Integer result and a ByRef sMessage. The caller's variable is
        ''' sent to the service and then holds whatever value the channel leaves in it when the call
        ''' returns.
        ''' </summary>
        Public Function CirPisma_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer Implements LineWin.CloudAlati.ICloudAlati.CirPisma_Snimi
            Return MyBase.Channel.CirPisma_Snimi(Firma, DS, isNew, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef here to match the contract. The message that comes back from the
        ''' service is obtained through the ByRef parameter of EndCirPisma_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCirPisma_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCirPisma_Snimi
            Return MyBase.Channel.BeginCirPisma_Snimi(Firma, DS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The contract's End signature puts the ByRef sMessage first and the IAsyncResult last.
        ''' Both the Integer result and the returned message become available only through this
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCirPisma_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudAlati.ICloudAlati.EndCirPisma_Snimi
            Return MyBase.Channel.EndCirPisma_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' inValues(3) is the outgoing message. Because this local is what is passed ByRef to
        ''' BeginCirPisma_Snimi, any change made to it stays here and never reaches the caller. The
        ''' caller's returned message comes from OnEndCirPisma_Snimi.
        ''' </summary>
        Private Function OnBeginCirPisma_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' CType only casts the Object back to DataSet. The DataSet instance that
            ' CirPisma_SnimiAsync placed in the array is the one passed on to the channel.
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            ' isNew was boxed as a Boolean when the array was built and is unboxed here.
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginCirPisma_Snimi(Firma, DS, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled through the ByRef parameter of
        ''' EndCirPisma_Snimi. For a reply with message "Saved" and value 7, the array is {"Saved",
        ''' 7}: e.Results(0) is the message string and e.Results(1) is the boxed Integer.
        ''' </summary>
        Private Function OnEndCirPisma_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndCirPisma_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises CirPisma_SnimiCompleted with both result slots when a handler is attached. When
        ''' the save failed, the error travels in e.Error.
        ''' </summary>
        Private Sub OnCirPisma_SnimiCompleted(ByVal state As Object)
            If (Not (Me.CirPisma_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CirPisma_SnimiCompleted(Me, New CirPisma_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the event-based overloads sMessage is ByVal and only an input. The message that comes
        ''' back is delivered in the completion event's results, not through this argument.
        ''' </summary>
        Public Overloads Sub CirPisma_SnimiAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String)
            Me.CirPisma_SnimiAsync(Firma, DS, isNew, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the save without blocking. The four inputs are packed in the order that
        ''' OnBeginCirPisma_Snimi reads them back: Firma, DS, isNew, sMessage.
        ''' </summary>
        Public Overloads Sub CirPisma_SnimiAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCirPisma_SnimiDelegate Is Nothing) Then
                Me.onBeginCirPisma_SnimiDelegate = AddressOf Me.OnBeginCirPisma_Snimi
            End If
            If (Me.onEndCirPisma_SnimiDelegate Is Nothing) Then
                Me.onEndCirPisma_SnimiDelegate = AddressOf Me.OnEndCirPisma_Snimi
            End If
            If (Me.onCirPisma_SnimiCompletedDelegate Is Nothing) Then
                Me.onCirPisma_SnimiCompletedDelegate = AddressOf Me.OnCirPisma_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCirPisma_SnimiDelegate, New Object() {Firma, DS, isNew, sMessage}, Me.onEndCirPisma_SnimiDelegate, Me.onCirPisma_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call for the print data of one ID. It has the same forwarding shape as
        ''' CirPisma_Load but calls a separate service operation.
        ''' </summary>
        Public Function CirPisma_Print(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CirPisma_Print
            Return MyBase.Channel.CirPisma_Print(Firma, ID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCirPisma_Print(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCirPisma_Print
            Return MyBase.Channel.BeginCirPisma_Print(Firma, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCirPisma_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCirPisma_Print
            Return MyBase.Channel.EndCirPisma_Print(result)
        End Function
        
        ''' <summary>
        ''' Unpacks Firma and the boxed Integer ID in the order CirPisma_PrintAsync packed them,
        ''' then starts the channel call.
        ''' </summary>
        Private Function OnBeginCirPisma_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCirPisma_Print(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result: the DataSet returned by EndCirPisma_Print.
        ''' </summary>
        Private Function OnEndCirPisma_Print(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCirPisma_Print(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Fires CirPisma_PrintCompleted only when it has subscribers. Results, Error, Cancelled
        ''' and UserState are passed on from the base class args.
        ''' </summary>
        Private Sub OnCirPisma_PrintCompleted(ByVal state As Object)
            If (Not (Me.CirPisma_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CirPisma_PrintCompleted(Me, New CirPisma_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CirPisma_PrintAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.CirPisma_PrintAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the Print delegate fields on first use and starts the call. The outcome is
        ''' delivered through CirPisma_PrintCompleted.
        ''' </summary>
        Public Overloads Sub CirPisma_PrintAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCirPisma_PrintDelegate Is Nothing) Then
                Me.onBeginCirPisma_PrintDelegate = AddressOf Me.OnBeginCirPisma_Print
            End If
            If (Me.onEndCirPisma_PrintDelegate Is Nothing) Then
                Me.onEndCirPisma_PrintDelegate = AddressOf Me.OnEndCirPisma_Print
            End If
            If (Me.onCirPisma_PrintCompletedDelegate Is Nothing) Then
                Me.onCirPisma_PrintCompletedDelegate = AddressOf Me.OnCirPisma_PrintCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCirPisma_PrintDelegate, New Object() {Firma, ID}, Me.onEndCirPisma_PrintDelegate, Me.onCirPisma_PrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete by ID. It returns the Boolean that the channel replies with.
        ''' </summary>
        Public Function CirPisma_Brisi(ByVal Firma As String, ByVal ID As Integer) As Boolean Implements LineWin.CloudAlati.ICloudAlati.CirPisma_Brisi
            Return MyBase.Channel.CirPisma_Brisi(Firma, ID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCirPisma_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCirPisma_Brisi
            Return MyBase.Channel.BeginCirPisma_Brisi(Firma, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCirPisma_Brisi(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudAlati.ICloudAlati.EndCirPisma_Brisi
            Return MyBase.Channel.EndCirPisma_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma and ID back from the two-element array built by CirPisma_BrisiAsync.
        ''' </summary>
        Private Function OnBeginCirPisma_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCirPisma_Brisi(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean is boxed into the single result slot, so e.Results(0) holds True or False.
        ''' </summary>
        Private Function OnEndCirPisma_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndCirPisma_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises CirPisma_BrisiCompleted with the boxed Boolean result, provided a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnCirPisma_BrisiCompleted(ByVal state As Object)
            If (Not (Me.CirPisma_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CirPisma_BrisiCompleted(Me, New CirPisma_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CirPisma_BrisiAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.CirPisma_BrisiAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the Brisi delegate fields on first use and starts the call. The Boolean outcome
        ''' arrives through CirPisma_BrisiCompleted.
        ''' </summary>
        Public Overloads Sub CirPisma_BrisiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCirPisma_BrisiDelegate Is Nothing) Then
                Me.onBeginCirPisma_BrisiDelegate = AddressOf Me.OnBeginCirPisma_Brisi
            End If
            If (Me.onEndCirPisma_BrisiDelegate Is Nothing) Then
                Me.onEndCirPisma_BrisiDelegate = AddressOf Me.OnEndCirPisma_Brisi
            End If
            If (Me.onCirPisma_BrisiCompletedDelegate Is Nothing) Then
                Me.onCirPisma_BrisiCompletedDelegate = AddressOf Me.OnCirPisma_BrisiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCirPisma_BrisiDelegate, New Object() {Firma, ID}, Me.onEndCirPisma_BrisiDelegate, Me.onCirPisma_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns no value. The caller learns only whether it completed or
        ''' threw.
        ''' </summary>
        Public Sub CirPisma_Email(ByVal Firma As String, ByVal ID As Integer) Implements LineWin.CloudAlati.ICloudAlati.CirPisma_Email
            MyBase.Channel.CirPisma_Email(Firma, ID)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCirPisma_Email(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCirPisma_Email
            Return MyBase.Channel.BeginCirPisma_Email(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must still be called even though there is no result, so that the call completes and any
        ''' fault is rethrown.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndCirPisma_Email(ByVal result As System.IAsyncResult) Implements LineWin.CloudAlati.ICloudAlati.EndCirPisma_Email
            MyBase.Channel.EndCirPisma_Email(result)
        End Sub
        
        Private Function OnBeginCirPisma_Email(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCirPisma_Email(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns Nothing instead of an array, so this operation's completion carries no Results;
        ''' only Error, Cancelled and UserState mean anything.
        ''' </summary>
        Private Function OnEndCirPisma_Email(ByVal result As System.IAsyncResult) As Object()
            Me.EndCirPisma_Email(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' With no result to expose, the event is raised with the plain AsyncCompletedEventArgs
        ''' rather than a typed subclass.
        ''' </summary>
        Private Sub OnCirPisma_EmailCompleted(ByVal state As Object)
            If (Not (Me.CirPisma_EmailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CirPisma_EmailCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CirPisma_EmailAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.CirPisma_EmailAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the Email delegate fields on first use and starts the call. Callers learn of
        ''' completion or failure only through CirPisma_EmailCompleted.
        ''' </summary>
        Public Overloads Sub CirPisma_EmailAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCirPisma_EmailDelegate Is Nothing) Then
                Me.onBeginCirPisma_EmailDelegate = AddressOf Me.OnBeginCirPisma_Email
            End If
            If (Me.onEndCirPisma_EmailDelegate Is Nothing) Then
                Me.onEndCirPisma_EmailDelegate = AddressOf Me.OnEndCirPisma_Email
            End If
            If (Me.onCirPisma_EmailCompletedDelegate Is Nothing) Then
                Me.onCirPisma_EmailCompletedDelegate = AddressOf Me.OnCirPisma_EmailCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCirPisma_EmailDelegate, New Object() {Firma, ID}, Me.onEndCirPisma_EmailDelegate, Me.onCirPisma_EmailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Search call like CirPisma_Grid, but with a ByRef sMessage that is sent out and comes
        ''' back alongside the DataSet.
        ''' </summary>
        Public Function Obrazac1450_Grid(ByVal Firma As String, ByVal xTrazi As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Obrazac1450_Grid
            Return MyBase.Channel.Obrazac1450_Grid(Firma, xTrazi, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrazac1450_Grid(ByVal Firma As String, ByVal xTrazi As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginObrazac1450_Grid
            Return MyBase.Channel.BeginObrazac1450_Grid(Firma, xTrazi, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrazac1450_Grid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndObrazac1450_Grid
            Return MyBase.Channel.EndObrazac1450_Grid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three inputs in the order Firma, xTrazi, sMessage, as packed by Obrazac1450_GridAsync.
        ''' The local sMessage is what is passed ByRef, so any value written to it at begin time
        ''' stays here.
        ''' </summary>
        Private Function OnBeginObrazac1450_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xTrazi As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginObrazac1450_Grid(Firma, xTrazi, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Same layout as OnEndLog_Grid: the message at index 0 and the DataSet at index 1. Both
        ''' are read from EndObrazac1450_Grid after sMessage has been initialized to Nothing.
        ''' </summary>
        Private Function OnEndObrazac1450_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndObrazac1450_Grid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Obrazac1450_GridCompleted with the two-element Results array when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnObrazac1450_GridCompleted(ByVal state As Object)
            If (Not (Me.Obrazac1450_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Obrazac1450_GridCompleted(Me, New Obrazac1450_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here and only an input. The returned message is delivered in the
        ''' completion results.
        ''' </summary>
        Public Overloads Sub Obrazac1450_GridAsync(ByVal Firma As String, ByVal xTrazi As String, ByVal sMessage As String)
            Me.Obrazac1450_GridAsync(Firma, xTrazi, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the three delegate fields on first use and starts the call. The argument array's
        ''' order must match the indexes read in OnBeginObrazac1450_Grid.
        ''' </summary>
        Public Overloads Sub Obrazac1450_GridAsync(ByVal Firma As String, ByVal xTrazi As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginObrazac1450_GridDelegate Is Nothing) Then
                Me.onBeginObrazac1450_GridDelegate = AddressOf Me.OnBeginObrazac1450_Grid
            End If
            If (Me.onEndObrazac1450_GridDelegate Is Nothing) Then
                Me.onEndObrazac1450_GridDelegate = AddressOf Me.OnEndObrazac1450_Grid
            End If
            If (Me.onObrazac1450_GridCompletedDelegate Is Nothing) Then
                Me.onObrazac1450_GridCompletedDelegate = AddressOf Me.OnObrazac1450_GridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginObrazac1450_GridDelegate, New Object() {Firma, xTrazi, sMessage}, Me.onEndObrazac1450_GridDelegate, Me.onObrazac1450_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Records of this operation are keyed by the String BR instead of an Integer ID.
        ''' </summary>
        Public Function Obrazac1450_Load(ByVal Firma As String, ByVal BR As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Obrazac1450_Load
            Return MyBase.Channel.Obrazac1450_Load(Firma, BR)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrazac1450_Load(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginObrazac1450_Load
            Return MyBase.Channel.BeginObrazac1450_Load(Firma, BR, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrazac1450_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndObrazac1450_Load
            Return MyBase.Channel.EndObrazac1450_Load(result)
        End Function
        
        ''' <summary>
        ''' BR is read back as a String, matching the type that Obrazac1450_LoadAsync stored at
        ''' index 1.
        ''' </summary>
        Private Function OnBeginObrazac1450_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim BR As String = CType(inValues(1),String)
            Return Me.BeginObrazac1450_Load(Firma, BR, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single result slot holding the DataSet returned by EndObrazac1450_Load.
        ''' </summary>
        Private Function OnEndObrazac1450_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndObrazac1450_Load(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Fires Obrazac1450_LoadCompleted with the one-element Results array when a handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnObrazac1450_LoadCompleted(ByVal state As Object)
            If (Not (Me.Obrazac1450_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Obrazac1450_LoadCompleted(Me, New Obrazac1450_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Obrazac1450_LoadAsync(ByVal Firma As String, ByVal BR As String)
            Me.Obrazac1450_LoadAsync(Firma, BR, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fills the Obrazac1450_Load delegate fields on first use and starts the call. The DataSet
        ''' arrives through Obrazac1450_LoadCompleted.
        ''' </summary>
        Public Overloads Sub Obrazac1450_LoadAsync(ByVal Firma As String, ByVal BR As String, ByVal userState As Object)
            If (Me.onBeginObrazac1450_LoadDelegate Is Nothing) Then
                Me.onBeginObrazac1450_LoadDelegate = AddressOf Me.OnBeginObrazac1450_Load
            End If
            If (Me.onEndObrazac1450_LoadDelegate Is Nothing) Then
                Me.onEndObrazac1450_LoadDelegate = AddressOf Me.OnEndObrazac1450_Load
            End If
            If (Me.onObrazac1450_LoadCompletedDelegate Is Nothing) Then
                Me.onObrazac1450_LoadCompletedDelegate = AddressOf Me.OnObrazac1450_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginObrazac1450_LoadDelegate, New Object() {Firma, BR}, Me.onEndObrazac1450_LoadDelegate, Me.onObrazac1450_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete keyed by the String BR. It returns the Boolean that the channel replies
        ''' with.
        ''' </summary>
        Public Function Obrazac1450_Brisi(ByVal Firma As String, ByVal BR As String) As Boolean Implements LineWin.CloudAlati.ICloudAlati.Obrazac1450_Brisi
            Return MyBase.Channel.Obrazac1450_Brisi(Firma, BR)
        End Function
        
        ''' <summary>
        ''' Begin half of the delete. The IAsyncResult it returns must be passed to
        ''' EndObrazac1450_Brisi to obtain the Boolean or the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrazac1450_Brisi(ByVal Firma As String, ByVal BR As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginObrazac1450_Brisi
            Return MyBase.Channel.BeginObrazac1450_Brisi(Firma, BR, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the delete if needed, then returns its Boolean or rethrows the fault raised by
        ''' the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrazac1450_Brisi(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudAlati.ICloudAlati.EndObrazac1450_Brisi
            Return MyBase.Channel.EndObrazac1450_Brisi(result)
        End Function
        
    End Class
    
End Namespace
