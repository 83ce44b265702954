' Client proxy that sends calls for a set of service operations through the WCF channel held by
' ClientBase. Each operation is offered in three forms: a blocking call, a Begin/End pair, and an
' Async method whose result arrives through a Completed event. The Async form packs its arguments
' into an Object array and passes them to ClientBase.InvokeAsync together with three cached
' delegates. InvokeAsync calls the OnBegin helper to unpack the array by position, then the OnEnd
' helper to pack the results, and finally the Completed handler, which raises the event. The pack
' order and the unpack order must match.
Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUT_LoadFields(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndUT_LoadFields
            ' Must be given the IAsyncResult that BeginUT_LoadFields returned. Any fault or
            ' communication error from the service is thrown here, not at Begin, because the
            ' channel only finishes the exchange in End.
            Return MyBase.Channel.EndUT_LoadFields(result)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built in UT_LoadFieldsAsync, where index 0 is
        ''' FirmaID and index 1 is ZagID. CType unboxes each element to its declared type, so if
        ''' those positions are swapped or changed, this throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginUT_LoadFields(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginUT_LoadFields(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is put in a one-element array because InvokeAsync passes results on as an
        ''' Object array. The Completed event args read it back from index 0.
        ''' </summary>
        Private Function OnEndUT_LoadFields(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUT_LoadFields(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync passes an InvokeAsyncCompletedEventArgs as state. Through the AsyncOperation
        ''' that ClientBase creates, it is posted to the synchronization context that started the
        ''' call, so in a UI app, handlers run on that thread.
        ''' </summary>
        Private Sub OnUT_LoadFieldsCompleted(ByVal state As Object)
            ' UT_LoadFieldsCompletedEvent is the backing field VB creates for the
            ' UT_LoadFieldsCompleted event. When no handler is attached, the result is dropped and
            ' no event args are built.
            If (Not (Me.UT_LoadFieldsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied as they are. If the call
                ' failed, Error is set, and the handler must check it before reading the result.
                RaiseEvent UT_LoadFieldsCompleted(Me, New UT_LoadFieldsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_LoadFieldsAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Gives Nothing as userState, so a handler cannot tell apart calls started through
            ' this overload.
            Me.UT_LoadFieldsAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_LoadFieldsAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' The three delegates are made on first use and kept in fields, so later calls reuse
            ' the same delegate objects instead of creating new ones each time.
            If (Me.onBeginUT_LoadFieldsDelegate Is Nothing) Then
                Me.onBeginUT_LoadFieldsDelegate = AddressOf Me.OnBeginUT_LoadFields
            End If
            If (Me.onEndUT_LoadFieldsDelegate Is Nothing) Then
                Me.onEndUT_LoadFieldsDelegate = AddressOf Me.OnEndUT_LoadFields
            End If
            If (Me.onUT_LoadFieldsCompletedDelegate Is Nothing) Then
                Me.onUT_LoadFieldsCompletedDelegate = AddressOf Me.OnUT_LoadFieldsCompleted
            End If
            ' The order of the array here, FirmaID then ZagID, is the order that
            ' OnBeginUT_LoadFields reads it back in. The method returns at once, and the result
            ' arrives through UT_LoadFieldsCompleted.
            MyBase.InvokeAsync(Me.onBeginUT_LoadFieldsDelegate, New Object() {FirmaID, ZagID}, Me.onEndUT_LoadFieldsDelegate, Me.onUT_LoadFieldsCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function UT_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.UT_Brisi
            ' Blocks the calling thread until the service replies, then returns its String result
            ' unchanged.
            Return MyBase.Channel.UT_Brisi(FirmaID, ZagID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUT_Brisi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginUT_Brisi
            ' Starts the call and returns at once. The callback runs when the reply arrives, and
            ' EndUT_Brisi must then be called with the returned IAsyncResult.
            Return MyBase.Channel.BeginUT_Brisi(FirmaID, ZagID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUT_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndUT_Brisi
            ' Returns the String result, or throws the error the channel got for this call.
            Return MyBase.Channel.EndUT_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Reads index 0 as FirmaID and index 1 as ZagID, which is how UT_BrisiAsync builds the
        ''' array. For example, UT_BrisiAsync("F1", 7) gives {"F1", 7}, and here ZagID becomes 7.
        ''' </summary>
        Private Function OnBeginUT_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginUT_Brisi(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String result so that UT_BrisiCompletedEventArgs can find it at index 0 of
        ''' Results.
        ''' </summary>
        Private Function OnEndUT_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndUT_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same flow as the other Completed handlers. It runs only if a handler is attached to
        ''' UT_BrisiCompleted, and it passes the error and cancel state on unchanged.
        ''' </summary>
        Private Sub OnUT_BrisiCompleted(ByVal state As Object)
            If (Not (Me.UT_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent UT_BrisiCompleted(Me, New UT_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_BrisiAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Forwards with a Nothing userState.
            Me.UT_BrisiAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_BrisiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' Each delegate field is set only while it is still Nothing, so each one is created
            ' once per client instance.
            If (Me.onBeginUT_BrisiDelegate Is Nothing) Then
                Me.onBeginUT_BrisiDelegate = AddressOf Me.OnBeginUT_Brisi
            End If
            If (Me.onEndUT_BrisiDelegate Is Nothing) Then
                Me.onEndUT_BrisiDelegate = AddressOf Me.OnEndUT_Brisi
            End If
            If (Me.onUT_BrisiCompletedDelegate Is Nothing) Then
                Me.onUT_BrisiCompletedDelegate = AddressOf Me.OnUT_BrisiCompleted
            End If
            ' The Object array must keep the FirmaID, ZagID order that OnBeginUT_Brisi reads.
            MyBase.InvokeAsync(Me.onBeginUT_BrisiDelegate, New Object() {FirmaID, ZagID}, Me.onEndUT_BrisiDelegate, Me.onUT_BrisiCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function UT_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ZagID As Integer, ByVal Tip As Integer, ByVal Naziv As String, ByVal Secure As Integer, ByVal Bajtovi() As Byte, ByRef sMessage As String) As Integer Implements LineWin.CloudAlati.ICloudAlati.UT_Snimi
            ' sMessage is ByRef, so the service can hand a message back to the caller alongside
            ' the Integer it returns.
            Return MyBase.Channel.UT_Snimi(FirmaID, isNew, ZagID, Tip, Naziv, Secure, Bajtovi, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUT_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ZagID As Integer, ByVal Tip As Integer, ByVal Naziv As String, ByVal Secure As Integer, ByVal Bajtovi() As Byte, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginUT_Snimi
            ' The sMessage given here only travels in the request. The value sent back is
            ' delivered by EndUT_Snimi, not through this argument.
            Return MyBase.Channel.BeginUT_Snimi(FirmaID, isNew, ZagID, Tip, Naziv, Secure, Bajtovi, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUT_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudAlati.ICloudAlati.EndUT_Snimi
            ' Fills sMessage from the reply and returns the Integer result, so the caller's
            ' variable is updated only when End is called.
            Return MyBase.Channel.EndUT_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the eight values by position, 0 to 7, in the order UT_SnimiAsync builds them.
        ''' For example, UT_SnimiAsync("F1", True, 5, 2, "n", 0, b, "") gives an array where index 2
        ''' is ZagID = 5 and index 6 is the Byte array b. The array reference is cast back as it is;
        ''' its contents are not copied here.
        ''' </summary>
        Private Function OnBeginUT_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim Tip As Integer = CType(inValues(3),Integer)
            Dim Naziv As String = CType(inValues(4),String)
            Dim Secure As Integer = CType(inValues(5),Integer)
            Dim Bajtovi() As Byte = CType(inValues(6),Byte())
            ' The sMessage from the caller is taken from index 7 and sent with the request, even
            ' though the useful value comes back in the reply.
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginUT_Snimi(FirmaID, isNew, ZagID, Tip, Naziv, Secure, Bajtovi, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndUT_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) supplies the default String value, which
            ' is only a starting value. EndUT_Snimi overwrites it through ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndUT_Snimi(sMessage, result)
            ' The results are packed with sMessage at index 0 and the Integer at index 1. If the
            ' service returns 12 with message "ok", Results is {"ok", 12}.
            ' UT_SnimiCompletedEventArgs reads these positions, so swapping them breaks the event
            ' args.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUT_SnimiCompleted(ByVal state As Object)
            If (Not (Me.UT_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' The event args wrap the two-element Results array from OnEndUT_Snimi, together
                ' with any error from EndUT_Snimi.
                RaiseEvent UT_SnimiCompleted(Me, New UT_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_SnimiAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ZagID As Integer, ByVal Tip As Integer, ByVal Naziv As String, ByVal Secure As Integer, ByVal Bajtovi() As Byte, ByVal sMessage As String)
            ' In the Async overloads, sMessage is ByVal. The updated message reaches the caller
            ' only through UT_SnimiCompletedEventArgs, never through this argument.
            Me.UT_SnimiAsync(FirmaID, isNew, ZagID, Tip, Naziv, Secure, Bajtovi, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_SnimiAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ZagID As Integer, ByVal Tip As Integer, ByVal Naziv As String, ByVal Secure As Integer, ByVal Bajtovi() As Byte, ByVal sMessage As String, ByVal userState As Object)
            ' Same one-time delegate caching as the other Async methods, kept in fields separate
            ' to UT_Snimi.
            If (Me.onBeginUT_SnimiDelegate Is Nothing) Then
                Me.onBeginUT_SnimiDelegate = AddressOf Me.OnBeginUT_Snimi
            End If
            If (Me.onEndUT_SnimiDelegate Is Nothing) Then
                Me.onEndUT_SnimiDelegate = AddressOf Me.OnEndUT_Snimi
            End If
            If (Me.onUT_SnimiCompletedDelegate Is Nothing) Then
                Me.onUT_SnimiCompletedDelegate = AddressOf Me.OnUT_SnimiCompleted
            End If
            ' The array has eight elements, in the same order as the parameters and as
            ' OnBeginUT_Snimi reads them. userState is passed to InvokeAsync separately and comes
            ' back as e.UserState.
            MyBase.InvokeAsync(Me.onBeginUT_SnimiDelegate, New Object() {FirmaID, isNew, ZagID, Tip, Naziv, Secure, Bajtovi, sMessage}, Me.onEndUT_SnimiDelegate, Me.onUT_SnimiCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function UT_Print(ByVal FirmaID As String, ByVal Tip As Integer, ByVal Zags As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.UT_Print
            ' Returns a DataSet and also writes the service's message into the caller's sMessage
            ' variable.
            Return MyBase.Channel.UT_Print(FirmaID, Tip, Zags, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUT_Print(ByVal FirmaID As String, ByVal Tip As Integer, ByVal Zags As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginUT_Print
            ' The sMessage given here only goes into the request. The reply's message is read by
            ' EndUT_Print.
            Return MyBase.Channel.BeginUT_Print(FirmaID, Tip, Zags, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUT_Print(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndUT_Print
            ' Sets sMessage from the reply and returns the DataSet, or throws the error recorded
            ' for this call.
            Return MyBase.Channel.EndUT_Print(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads positions 0 to 3 as FirmaID, Tip, Zags and sMessage, matching the array built in
        ''' UT_PrintAsync.
        ''' </summary>
        Private Function OnBeginUT_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Tip As Integer = CType(inValues(1),Integer)
            Dim Zags As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginUT_Print(FirmaID, Tip, Zags, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndUT_Print(ByVal result As System.IAsyncResult) As Object()
            ' Starting value only; EndUT_Print replaces it through its ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndUT_Print(sMessage, result)
            ' The message goes at index 0 and the DataSet at index 1. UT_PrintCompletedEventArgs
            ' depends on this order.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUT_PrintCompleted(ByVal state As Object)
            If (Not (Me.UT_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' The event is raised only when a handler is attached, and the error and cancel
                ' flags are passed through unchanged.
                RaiseEvent UT_PrintCompleted(Me, New UT_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_PrintAsync(ByVal FirmaID As String, ByVal Tip As Integer, ByVal Zags As String, ByVal sMessage As String)
            ' Forwards with Nothing as userState.
            Me.UT_PrintAsync(FirmaID, Tip, Zags, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_PrintAsync(ByVal FirmaID As String, ByVal Tip As Integer, ByVal Zags As String, ByVal sMessage As String, ByVal userState As Object)
            ' The delegates are created on the first call and reused on later calls from the same
            ' client.
            If (Me.onBeginUT_PrintDelegate Is Nothing) Then
                Me.onBeginUT_PrintDelegate = AddressOf Me.OnBeginUT_Print
            End If
            If (Me.onEndUT_PrintDelegate Is Nothing) Then
                Me.onEndUT_PrintDelegate = AddressOf Me.OnEndUT_Print
            End If
            If (Me.onUT_PrintCompletedDelegate Is Nothing) Then
                Me.onUT_PrintCompletedDelegate = AddressOf Me.OnUT_PrintCompleted
            End If
            ' The element order FirmaID, Tip, Zags, sMessage must stay in step with
            ' OnBeginUT_Print.
            MyBase.InvokeAsync(Me.onBeginUT_PrintDelegate, New Object() {FirmaID, Tip, Zags, sMessage}, Me.onEndUT_PrintDelegate, Me.onUT_PrintCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function UT_PopulateMedju(ByVal FirmaID As String, ByVal Tip As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.UT_PopulateMedju
            ' Blocking call that returns the service's DataSet for the given FirmaID and Tip.
            Return MyBase.Channel.UT_PopulateMedju(FirmaID, Tip)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUT_PopulateMedju(ByVal FirmaID As String, ByVal Tip As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginUT_PopulateMedju
            ' Returns at once. EndUT_PopulateMedju must be called with this IAsyncResult to get
            ' the DataSet.
            Return MyBase.Channel.BeginUT_PopulateMedju(FirmaID, Tip, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUT_PopulateMedju(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndUT_PopulateMedju
            ' Any service or transport error for the call is thrown here.
            Return MyBase.Channel.EndUT_PopulateMedju(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is Tip, as packed in UT_PopulateMedjuAsync. A wrong type
        ''' at either position throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginUT_PopulateMedju(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Tip As Integer = CType(inValues(1),Integer)
            Return Me.BeginUT_PopulateMedju(FirmaID, Tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element result array. The DataSet sits at index 0 for
        ''' UT_PopulateMedjuCompletedEventArgs.
        ''' </summary>
        Private Function OnEndUT_PopulateMedju(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUT_PopulateMedju(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' When no handler is attached to UT_PopulateMedjuCompleted, the finished result is dropped
        ''' without building event args.
        ''' </summary>
        Private Sub OnUT_PopulateMedjuCompleted(ByVal state As Object)
            If (Not (Me.UT_PopulateMedjuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent UT_PopulateMedjuCompleted(Me, New UT_PopulateMedjuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_PopulateMedjuAsync(ByVal FirmaID As String, ByVal Tip As Integer)
            ' Forwards with Nothing as userState.
            Me.UT_PopulateMedjuAsync(FirmaID, Tip, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UT_PopulateMedjuAsync(ByVal FirmaID As String, ByVal Tip As Integer, ByVal userState As Object)
            ' Same lazy, once-only delegate setup as the other operations.
            If (Me.onBeginUT_PopulateMedjuDelegate Is Nothing) Then
                Me.onBeginUT_PopulateMedjuDelegate = AddressOf Me.OnBeginUT_PopulateMedju
            End If
            If (Me.onEndUT_PopulateMedjuDelegate Is Nothing) Then
                Me.onEndUT_PopulateMedjuDelegate = AddressOf Me.OnEndUT_PopulateMedju
            End If
            If (Me.onUT_PopulateMedjuCompletedDelegate Is Nothing) Then
                Me.onUT_PopulateMedjuCompletedDelegate = AddressOf Me.OnUT_PopulateMedjuCompleted
            End If
            ' The two-element array, FirmaID then Tip, is what OnBeginUT_PopulateMedju unpacks.
            MyBase.InvokeAsync(Me.onBeginUT_PopulateMedjuDelegate, New Object() {FirmaID, Tip}, Me.onEndUT_PopulateMedjuDelegate, Me.onUT_PopulateMedjuCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Fiskalizacija_PopulateGRID(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_PopulateGRID
            ' Blocking call that returns a DataSet and writes the service's message into the
            ' caller's sMessage.
            Return MyBase.Channel.Fiskalizacija_PopulateGRID(FirmaID, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_PopulateGRID(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_PopulateGRID
            ' The outgoing sMessage only goes with the request; the returned message comes from
            ' EndFiskalizacija_PopulateGRID.
            Return MyBase.Channel.BeginFiskalizacija_PopulateGRID(FirmaID, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_PopulateGRID
            ' Updates sMessage through ByRef and returns the DataSet from the finished call.
            Return MyBase.Channel.EndFiskalizacija_PopulateGRID(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and sMessage from index 1, in the order
        ''' Fiskalizacija_PopulateGRIDAsync packs them.
        ''' </summary>
        Private Function OnBeginFiskalizacija_PopulateGRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginFiskalizacija_PopulateGRID(FirmaID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndFiskalizacija_PopulateGRID(ByVal result As System.IAsyncResult) As Object()
            ' Starting value that EndFiskalizacija_PopulateGRID overwrites.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndFiskalizacija_PopulateGRID(sMessage, result)
            ' The message goes at index 0 and the DataSet at index 1, the positions
            ' Fiskalizacija_PopulateGRIDCompletedEventArgs reads.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnFiskalizacija_PopulateGRIDCompleted(ByVal state As Object)
            If (Not (Me.Fiskalizacija_PopulateGRIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass straight into the event args.
                ' Handlers should check Error before reading results.
                RaiseEvent Fiskalizacija_PopulateGRIDCompleted(Me, New Fiskalizacija_PopulateGRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fiskalizacija_PopulateGRIDAsync(ByVal FirmaID As String, ByVal sMessage As String)
            ' Forwards with Nothing as userState.
            Me.Fiskalizacija_PopulateGRIDAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fiskalizacija_PopulateGRIDAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate field is filled once and then reused on later calls.
            If (Me.onBeginFiskalizacija_PopulateGRIDDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_PopulateGRIDDelegate = AddressOf Me.OnBeginFiskalizacija_PopulateGRID
            End If
            If (Me.onEndFiskalizacija_PopulateGRIDDelegate Is Nothing) Then
                Me.onEndFiskalizacija_PopulateGRIDDelegate = AddressOf Me.OnEndFiskalizacija_PopulateGRID
            End If
            If (Me.onFiskalizacija_PopulateGRIDCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_PopulateGRIDCompletedDelegate = AddressOf Me.OnFiskalizacija_PopulateGRIDCompleted
            End If
            ' The array order, FirmaID then sMessage, matches OnBeginFiskalizacija_PopulateGRID.
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_PopulateGRIDDelegate, New Object() {FirmaID, sMessage}, Me.onEndFiskalizacija_PopulateGRIDDelegate, Me.onFiskalizacija_PopulateGRIDCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Fiskalizacija_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_Brisi
            ' Blocking call that returns the service's String reply for the given FirmaID and ID.
            Return MyBase.Channel.Fiskalizacija_Brisi(FirmaID, ID)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_Brisi
            ' Returns at once. Pair it with EndFiskalizacija_Brisi using the returned
            ' IAsyncResult.
            Return MyBase.Channel.BeginFiskalizacija_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_Brisi
            ' Returns the String, or throws the error recorded for this call.
            Return MyBase.Channel.EndFiskalizacija_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ID. For example, Fiskalizacija_BrisiAsync("F1", 42)
        ''' unpacks ID as 42.
        ''' </summary>
        Private Function OnBeginFiskalizacija_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFiskalizacija_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String at index 0 for Fiskalizacija_BrisiCompletedEventArgs.
        ''' </summary>
        Private Function OnEndFiskalizacija_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFiskalizacija_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the call ends. It raises Fiskalizacija_BrisiCompleted only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnFiskalizacija_BrisiCompleted(ByVal state As Object)
            If (Not (Me.Fiskalizacija_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_BrisiCompleted(Me, New Fiskalizacija_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fiskalizacija_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer)
            ' Forwards with Nothing as userState.
            Me.Fiskalizacija_BrisiAsync(FirmaID, ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fiskalizacija_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            ' The once-only delegate setup keeps one delegate per field for the life of the
            ' client.
            If (Me.onBeginFiskalizacija_BrisiDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_BrisiDelegate = AddressOf Me.OnBeginFiskalizacija_Brisi
            End If
            If (Me.onEndFiskalizacija_BrisiDelegate Is Nothing) Then
                Me.onEndFiskalizacija_BrisiDelegate = AddressOf Me.OnEndFiskalizacija_Brisi
            End If
            If (Me.onFiskalizacija_BrisiCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_BrisiCompletedDelegate = AddressOf Me.OnFiskalizacija_BrisiCompleted
            End If
            ' The packed order, FirmaID then ID, is the order OnBeginFiskalizacija_Brisi reads.
            MyBase.InvokeAsync(Me.onBeginFiskalizacija_BrisiDelegate, New Object() {FirmaID, ID}, Me.onEndFiskalizacija_BrisiDelegate, Me.onFiskalizacija_BrisiCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function Fiskalizacija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal IBFU As String, ByVal Mjesto As String, ByVal Ugovor As String, ByVal DatumFis As Date, ByVal DatumDef As Date, ByVal Status As String, ByVal Napomena As String, ByVal RBRP As String, ByVal ServisNapomena As String, ByVal ServisDatum As Date, ByVal Prioritet As String, ByRef sMessage As String) As Integer Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_Snimi
            ' Sends all fourteen input values plus sMessage. It returns the service's Integer and
            ' writes the reply's message back into sMessage.
            Return MyBase.Channel.Fiskalizacija_Snimi(FirmaID, ID, Partner, IBFU, Mjesto, Ugovor, DatumFis, DatumDef, Status, Napomena, RBRP, ServisNapomena, ServisDatum, Prioritet, sMessage)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal IBFU As String, ByVal Mjesto As String, ByVal Ugovor As String, ByVal DatumFis As Date, ByVal DatumDef As Date, ByVal Status As String, ByVal Napomena As String, ByVal RBRP As String, ByVal ServisNapomena As String, ByVal ServisDatum As Date, ByVal Prioritet As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_Snimi
            ' The three Date parameters travel as Date values. The ByRef sMessage here only
            ' carries the outgoing value.
            Return MyBase.Channel.BeginFiskalizacija_Snimi(FirmaID, ID, Partner, IBFU, Mjesto, Ugovor, DatumFis, DatumDef, Status, Napomena, RBRP, ServisNapomena, ServisDatum, Prioritet, sMessage, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_Snimi
            ' Fills sMessage from the reply and returns the Integer from the finished call.
            Return MyBase.Channel.EndFiskalizacija_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks fifteen values from positions 0 to 14. The order must match exactly the array
        ''' that the Async overload with userState builds. Index 6 is DatumFis, 7 is DatumDef, 12 is
        ''' ServisDatum and 14 is sMessage, and a shift of one position would put a String where a
        ''' Date is expected, so CType would fail.
        ''' </summary>
        Private Function OnBeginFiskalizacija_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim Partner As String = CType(inValues(2),String)
            Dim IBFU As String = CType(inValues(3),String)
            Dim Mjesto As String = CType(inValues(4),String)
            Dim Ugovor As String = CType(inValues(5),String)
            ' Dates are unboxed from the Object array with CType and passed on to the channel as
            ' they are.
            Dim DatumFis As Date = CType(inValues(6),Date)
            Dim DatumDef As Date = CType(inValues(7),Date)
            Dim Status As String = CType(inValues(8),String)
            Dim Napomena As String = CType(inValues(9),String)
            Dim RBRP As String = CType(inValues(10),String)
            Dim ServisNapomena As String = CType(inValues(11),String)
            Dim ServisDatum As Date = CType(inValues(12),Date)
            Dim Prioritet As String = CType(inValues(13),String)
            Dim sMessage As String = CType(inValues(14),String)
            Return Me.BeginFiskalizacija_Snimi(FirmaID, ID, Partner, IBFU, Mjesto, Ugovor, DatumFis, DatumDef, Status, Napomena, RBRP, ServisNapomena, ServisDatum, Prioritet, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndFiskalizacija_Snimi(ByVal result As System.IAsyncResult) As Object()
            ' Starting value only; EndFiskalizacija_Snimi replaces it through ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Integer = Me.EndFiskalizacija_Snimi(sMessage, result)
            ' The message goes at index 0 and the Integer at index 1.
            ' Fiskalizacija_SnimiCompletedEventArgs reads this order.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Builds the event args from the InvokeAsync state, but only when
        ''' Fiskalizacija_SnimiCompleted has handlers.
        ''' </summary>
        Private Sub OnFiskalizacija_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Fiskalizacija_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_SnimiCompleted(Me, New Fiskalizacija_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Fiskalizacija_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal IBFU As String, ByVal Mjesto As String, ByVal Ugovor As String, ByVal DatumFis As Date, ByVal DatumDef As Date, ByVal Status As String, ByVal Napomena As String, ByVal RBRP As String, ByVal ServisNapomena As String, ByVal ServisDatum As Date, ByVal Prioritet As String, ByVal sMessage As String)
            ' Forwards all fifteen values to the overload that takes userState, giving Nothing for
            ' it. sMessage is ByVal here, so the updated message comes back only through the event
            ' args.
            Me.Fiskalizacija_SnimiAsync(FirmaID, ID, Partner, IBFU, Mjesto, Ugovor, DatumFis, DatumDef, Status, Napomena, RBRP, ServisNapomena, ServisDatum, Prioritet, sMessage, Nothing)
        End Sub
        
    End Class
    
End Namespace
