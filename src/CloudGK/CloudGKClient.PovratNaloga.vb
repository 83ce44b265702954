' Client-side proxy over a WCF channel for a set of ledger service operations. Most operations are
' offered in three forms: a synchronous method that forwards straight to MyBase.Channel, a
' Begin/End pair that forwards to the channel's asynchronous pattern, and an event-based ...Async
' overload. The event-based form goes through ClientBase.InvokeAsync using three cached
' per-operation delegates. The OnBegin delegate unpacks the positional argument array, the OnEnd
' delegate packs out parameters and the return value into a result array, and the Completed
' delegate raises the matching ...Completed event. The positional order of those arrays is what
' links the ...Async overload, OnBegin, OnEnd and the event arguments, so all of them must change
' together.
Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Called by InvokeAsync once the RazmjenaRM call started by OnBeginRazmjenaRM finishes,
        ''' and turns the channel's End call into the object array that later becomes e.Results.
        ''' </summary>
        Private Function OnEndRazmjenaRM(ByVal result As System.IAsyncResult) As Object()
            ' EndRazmjenaRM fills this through a ByRef parameter.
            ' GetDefaultValueForInitialization(Of Integer) gives it the type's default, 0, so the
            ' local has a definite value before the call.
            Dim retVal_Razmjenjeno As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndRazmjenaRM(retVal_Razmjenjeno, result)
            ' The out value goes first and the String return value second, so a handler finds the
            ' exchanged count in Results(0) and the returned text in Results(1). Swapping these
            ' changes what each slot means to every reader of the results.
            Return New Object() {retVal_Razmjenjeno, retVal}
        End Function
        
        ''' <summary>
        ''' Runs as InvokeAsync's completion callback. It receives the InvokeAsyncCompletedEventArgs
        ''' that InvokeAsync built, as a plain Object.
        ''' </summary>
        Private Sub OnRazmjenaRMCompleted(ByVal state As Object)
            ' RazmjenaRMCompletedEvent is the backing field of the RazmjenaRMCompleted event and
            ' is Nothing while no handler is attached. Checking it first skips the cast and the
            ' allocation of the event arguments when nobody listens.
            If (Not (Me.RazmjenaRMCompletedEvent) Is Nothing) Then
                ' The cast must succeed, because InvokeAsync hands this callback exactly its own
                ' completed-event arguments. Those arguments carry the OnEndRazmjenaRM array
                ' together with any error, the cancel flag and the caller's userState.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent RazmjenaRMCompleted(Me, New RazmjenaRMCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completed handlers then see
        ''' e.UserState as Nothing.
        ''' </summary>
        Public Overloads Sub RazmjenaRMAsync(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByVal iRazmjenjeno As Integer)
            Me.RazmjenaRMAsync(FirmaID, XDS, iRazmjenjeno, Nothing)
        End Sub
        
        Public Overloads Sub RazmjenaRMAsync(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByVal iRazmjenjeno As Integer, ByVal userState As Object)
            ' Each of the three delegates is created on the first RazmjenaRMAsync call and reused
            ' by later calls on the same client instance.
            If (Me.onBeginRazmjenaRMDelegate Is Nothing) Then
                Me.onBeginRazmjenaRMDelegate = AddressOf Me.OnBeginRazmjenaRM
            End If
            If (Me.onEndRazmjenaRMDelegate Is Nothing) Then
                Me.onEndRazmjenaRMDelegate = AddressOf Me.OnEndRazmjenaRM
            End If
            If (Me.onRazmjenaRMCompletedDelegate Is Nothing) Then
                Me.onRazmjenaRMCompletedDelegate = AddressOf Me.OnRazmjenaRMCompleted
            End If
            ' InvokeAsync calls the begin delegate with this argument array, calls the end
            ' delegate when the channel completes, then passes the packed results to the completed
            ' delegate. The completed delegate is posted through the operation context captured
            ' when the call starts. Element order here must match the indices OnBeginRazmjenaRM
            ' reads.
            MyBase.InvokeAsync(Me.onBeginRazmjenaRMDelegate, New Object() {FirmaID, XDS, iRazmjenjeno}, Me.onEndRazmjenaRMDelegate, Me.onRazmjenaRMCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form. sMessage is ByRef end to end, so whatever text the channel sets is
        ''' written back into the caller's variable, alongside the Boolean result.
        ''' </summary>
        Public Function BrisiNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal izGK As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.BrisiNalog
            Return MyBase.Channel.BrisiNalog(Firma, VN, Nalog, Godina, izGK, sMessage)
        End Function
        
        ''' <summary>
        ''' Marked Advanced so editors hide it from the default member lists, leaving the
        ''' synchronous and ...Async forms as the visible choices. It still returns the channel's
        ''' IAsyncResult, which must later be passed to EndBrisiNalog.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisiNalog(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal izGK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBrisiNalog
            Return MyBase.Channel.BeginBrisiNalog(Firma, VN, Nalog, Godina, izGK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginBrisiNalog. The same IAsyncResult must be passed in,
        ''' and the message text comes back through the ByRef sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisiNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndBrisiNalog
            Return MyBase.Channel.EndBrisiNalog(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks, by position, the array built in BrisiNalogAsync and starts the channel call.
        ''' InvokeAsync's own callback and state are forwarded so that completion flows back into
        ''' InvokeAsync.
        ''' </summary>
        Private Function OnBeginBrisiNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            ' Index 3 holds Godina as a boxed Short, because BrisiNalogAsync declares it Short. A
            ' boxed Short converts back unchanged, so the argument reaches the service exactly as
            ' passed.
            Dim Godina As Short = CType(inValues(3),Short)
            Dim izGK As Boolean = CType(inValues(4),Boolean)
            ' Index 5 is the sMessage value given to BrisiNalogAsync. It is sent as the starting
            ' value of the ByRef parameter, and the service's reply text is obtained later in
            ' OnEndBrisiNalog.
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginBrisiNalog(Firma, VN, Nalog, Godina, izGK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the outcome of BrisiNalog for InvokeAsync. The ByRef sMessage starts at the
        ''' default for String, Nothing, and EndBrisiNalog overwrites it with the channel's value.
        ''' </summary>
        Private Function OnEndBrisiNalog(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndBrisiNalog(sMessage, result)
            ' The order here is {message, success flag}. If the service reports failure with text,
            ' Results(0) is that text and Results(1) is False.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises BrisiNalogCompleted only when a handler is attached. Errors and cancellation
        ''' reach the handler through e.Error and e.Cancelled rather than as exceptions here.
        ''' </summary>
        Private Sub OnBrisiNalogCompleted(ByVal state As Object)
            If (Not (Me.BrisiNalogCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiNalogCompleted(Me, New BrisiNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the event-based form sMessage is ByVal, so the caller's variable is never updated.
        ''' The message returned by the service is read from the Completed event's results instead.
        ''' </summary>
        Public Overloads Sub BrisiNalogAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal izGK As Boolean, ByVal sMessage As String)
            Me.BrisiNalogAsync(Firma, VN, Nalog, Godina, izGK, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are cached on first use. The argument array below must keep the
        ''' order Firma, VN, Nalog, Godina, izGK, sMessage, which matches indices 0 to 5 in
        ''' OnBeginBrisiNalog.
        ''' </summary>
        Public Overloads Sub BrisiNalogAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal izGK As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBrisiNalogDelegate Is Nothing) Then
                Me.onBeginBrisiNalogDelegate = AddressOf Me.OnBeginBrisiNalog
            End If
            If (Me.onEndBrisiNalogDelegate Is Nothing) Then
                Me.onEndBrisiNalogDelegate = AddressOf Me.OnEndBrisiNalog
            End If
            If (Me.onBrisiNalogCompletedDelegate Is Nothing) Then
                Me.onBrisiNalogCompletedDelegate = AddressOf Me.OnBrisiNalogCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrisiNalogDelegate, New Object() {Firma, VN, Nalog, Godina, izGK, sMessage}, Me.onEndBrisiNalogDelegate, Me.onBrisiNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous form that returns the service's String directly. There are no out
        ''' parameters, so the asynchronous results below carry only that one value.
        ''' </summary>
        Public Function SpajanjeStavki(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal GODINA As Short, ByVal iNacin As Short, ByVal GenerickiPartnerMaloprodaje As String) As String Implements LineWin.CloudGK.ICloudGK.SpajanjeStavki
            Return MyBase.Channel.SpajanjeStavki(Firma, VN, NALOG, GODINA, iNacin, GenerickiPartnerMaloprodaje)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSpajanjeStavki(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal GODINA As Short, ByVal iNacin As Short, ByVal GenerickiPartnerMaloprodaje As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSpajanjeStavki
            Return MyBase.Channel.BeginSpajanjeStavki(Firma, VN, NALOG, GODINA, iNacin, GenerickiPartnerMaloprodaje, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSpajanjeStavki(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndSpajanjeStavki
            Return MyBase.Channel.EndSpajanjeStavki(result)
        End Function
        
        ''' <summary>
        ''' Reads six positional values. GODINA at index 3 and iNacin at index 4 are both Short and
        ''' come from the array built in SpajanjeStavkiAsync.
        ''' </summary>
        Private Function OnBeginSpajanjeStavki(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            Dim GODINA As Short = CType(inValues(3),Short)
            Dim iNacin As Short = CType(inValues(4),Short)
            Dim GenerickiPartnerMaloprodaje As String = CType(inValues(5),String)
            Return Me.BeginSpajanjeStavki(Firma, VN, NALOG, GODINA, iNacin, GenerickiPartnerMaloprodaje, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results array has a single element because SpajanjeStavki has no ByRef parameters.
        ''' The returned String is therefore Results(0).
        ''' </summary>
        Private Function OnEndSpajanjeStavki(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSpajanjeStavki(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the InvokeAsync results in SpajanjeStavkiCompletedEventArgs and raises the event,
        ''' skipping the work when no handler is attached.
        ''' </summary>
        Private Sub OnSpajanjeStavkiCompleted(ByVal state As Object)
            If (Not (Me.SpajanjeStavkiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SpajanjeStavkiCompleted(Me, New SpajanjeStavkiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub SpajanjeStavkiAsync(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal GODINA As Short, ByVal iNacin As Short, ByVal GenerickiPartnerMaloprodaje As String)
            Me.SpajanjeStavkiAsync(Firma, VN, NALOG, GODINA, iNacin, GenerickiPartnerMaloprodaje, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are initialised lazily, as in the other ...Async methods. Each operation
        ''' keeps its own three delegate fields, so operations never share callbacks.
        ''' </summary>
        Public Overloads Sub SpajanjeStavkiAsync(ByVal Firma As String, ByVal VN As String, ByVal NALOG As String, ByVal GODINA As Short, ByVal iNacin As Short, ByVal GenerickiPartnerMaloprodaje As String, ByVal userState As Object)
            If (Me.onBeginSpajanjeStavkiDelegate Is Nothing) Then
                Me.onBeginSpajanjeStavkiDelegate = AddressOf Me.OnBeginSpajanjeStavki
            End If
            If (Me.onEndSpajanjeStavkiDelegate Is Nothing) Then
                Me.onEndSpajanjeStavkiDelegate = AddressOf Me.OnEndSpajanjeStavki
            End If
            If (Me.onSpajanjeStavkiCompletedDelegate Is Nothing) Then
                Me.onSpajanjeStavkiCompletedDelegate = AddressOf Me.OnSpajanjeStavkiCompleted
            End If
            ' The array order Firma, VN, NALOG, GODINA, iNacin, GenerickiPartnerMaloprodaje is the
            ' contract with OnBeginSpajanjeStavki's indices 0 to 5.
            MyBase.InvokeAsync(Me.onBeginSpajanjeStavkiDelegate, New Object() {Firma, VN, NALOG, GODINA, iNacin, GenerickiPartnerMaloprodaje}, Me.onEndSpajanjeStavkiDelegate, Me.onSpajanjeStavkiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet from the service. sMessage is passed ByRef, so the caller receives any
        ''' text the channel sets together with the data.
        ''' </summary>
        Public Function PopulateGridPovratNaloga(ByVal Firma As String, ByVal xPeriod As String, ByVal PrikaziPovezane As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGridPovratNaloga
            Return MyBase.Channel.PopulateGridPovratNaloga(Firma, xPeriod, PrikaziPovezane, sMessage)
        End Function
        
        ''' <summary>
        ''' Advanced-only Begin form. The DataSet and the message are both obtained later from
        ''' EndPopulateGridPovratNaloga.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPovratNaloga(ByVal Firma As String, ByVal xPeriod As String, ByVal PrikaziPovezane As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGridPovratNaloga
            Return MyBase.Channel.BeginPopulateGridPovratNaloga(Firma, xPeriod, PrikaziPovezane, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPovratNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGridPovratNaloga
            Return MyBase.Channel.EndPopulateGridPovratNaloga(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks four values. Index 2 is PrikaziPovezane as Short and index 3 is the incoming
        ''' sMessage.
        ''' </summary>
        Private Function OnBeginPopulateGridPovratNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xPeriod As String = CType(inValues(1),String)
            Dim PrikaziPovezane As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPopulateGridPovratNaloga(Firma, xPeriod, PrikaziPovezane, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing. After the End call it holds the channel's text, and retVal
        ''' holds the DataSet, which may be Nothing if the channel returns none.
        ''' </summary>
        Private Function OnEndPopulateGridPovratNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridPovratNaloga(sMessage, result)
            ' Results(0) is the message and Results(1) the DataSet. This follows the same
            ' out-parameter-first order as the other operations that have a message.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridPovratNalogaCompleted with the packed results. The handler reads the
        ''' DataSet from the second slot.
        ''' </summary>
        Private Sub OnPopulateGridPovratNalogaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridPovratNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPovratNalogaCompleted(Me, New PopulateGridPovratNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here. Its value is only sent to the service, and the reply arrives
        ''' through the event.
        ''' </summary>
        Public Overloads Sub PopulateGridPovratNalogaAsync(ByVal Firma As String, ByVal xPeriod As String, ByVal PrikaziPovezane As Short, ByVal sMessage As String)
            Me.PopulateGridPovratNalogaAsync(Firma, xPeriod, PrikaziPovezane, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on first use and reused afterwards.
        ''' </summary>
        Public Overloads Sub PopulateGridPovratNalogaAsync(ByVal Firma As String, ByVal xPeriod As String, ByVal PrikaziPovezane As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridPovratNalogaDelegate Is Nothing) Then
                Me.onBeginPopulateGridPovratNalogaDelegate = AddressOf Me.OnBeginPopulateGridPovratNaloga
            End If
            If (Me.onEndPopulateGridPovratNalogaDelegate Is Nothing) Then
                Me.onEndPopulateGridPovratNalogaDelegate = AddressOf Me.OnEndPopulateGridPovratNaloga
            End If
            If (Me.onPopulateGridPovratNalogaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPovratNalogaCompletedDelegate = AddressOf Me.OnPopulateGridPovratNalogaCompleted
            End If
            ' The order Firma, xPeriod, PrikaziPovezane, sMessage must stay aligned with
            ' OnBeginPopulateGridPovratNaloga's indices 0 to 3.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPovratNalogaDelegate, New Object() {Firma, xPeriod, PrikaziPovezane, sMessage}, Me.onEndPopulateGridPovratNalogaDelegate, Me.onPopulateGridPovratNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Variant taking FirmaID and xPeriod without a PrikaziPovezane flag. It returns a DataSet
        ''' and passes the message back ByRef.
        ''' </summary>
        Public Function PopulateGridPovratNaloga_Stalna(ByVal FirmaID As String, ByVal xPeriod As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGridPovratNaloga_Stalna
            Return MyBase.Channel.PopulateGridPovratNaloga_Stalna(FirmaID, xPeriod, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridPovratNaloga_Stalna(ByVal FirmaID As String, ByVal xPeriod As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGridPovratNaloga_Stalna
            Return MyBase.Channel.BeginPopulateGridPovratNaloga_Stalna(FirmaID, xPeriod, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridPovratNaloga_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGridPovratNaloga_Stalna
            Return MyBase.Channel.EndPopulateGridPovratNaloga_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three positional values: FirmaID at 0, xPeriod at 1 and sMessage at 2, as built by
        ''' PopulateGridPovratNaloga_StalnaAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridPovratNaloga_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xPeriod As String = CType(inValues(1),String)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginPopulateGridPovratNaloga_Stalna(FirmaID, xPeriod, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs {message, DataSet}, with the message taken from the ByRef parameter of the End
        ''' call.
        ''' </summary>
        Private Function OnEndPopulateGridPovratNaloga_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridPovratNaloga_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises the _Stalna completion event only when a handler exists. The InvokeAsync state is
        ''' cast to InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnPopulateGridPovratNaloga_StalnaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridPovratNaloga_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridPovratNaloga_StalnaCompleted(Me, New PopulateGridPovratNaloga_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing, so e.UserState is Nothing in the handler.
        ''' </summary>
        Public Overloads Sub PopulateGridPovratNaloga_StalnaAsync(ByVal FirmaID As String, ByVal xPeriod As String, ByVal sMessage As String)
            Me.PopulateGridPovratNaloga_StalnaAsync(FirmaID, xPeriod, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate field is tested separately, so a field that is already set is kept while
        ''' any missing one is filled in.
        ''' </summary>
        Public Overloads Sub PopulateGridPovratNaloga_StalnaAsync(ByVal FirmaID As String, ByVal xPeriod As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridPovratNaloga_StalnaDelegate Is Nothing) Then
                Me.onBeginPopulateGridPovratNaloga_StalnaDelegate = AddressOf Me.OnBeginPopulateGridPovratNaloga_Stalna
            End If
            If (Me.onEndPopulateGridPovratNaloga_StalnaDelegate Is Nothing) Then
                Me.onEndPopulateGridPovratNaloga_StalnaDelegate = AddressOf Me.OnEndPopulateGridPovratNaloga_Stalna
            End If
            If (Me.onPopulateGridPovratNaloga_StalnaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridPovratNaloga_StalnaCompletedDelegate = AddressOf Me.OnPopulateGridPovratNaloga_StalnaCompleted
            End If
            ' The three-element array here is read back by index in
            ' OnBeginPopulateGridPovratNaloga_Stalna.
            MyBase.InvokeAsync(Me.onBeginPopulateGridPovratNaloga_StalnaDelegate, New Object() {FirmaID, xPeriod, sMessage}, Me.onEndPopulateGridPovratNaloga_StalnaDelegate, Me.onPopulateGridPovratNaloga_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the integer sTemplateID to the service and returns its String result directly. No
        ''' message parameter is involved.
        ''' </summary>
        Public Function BrisiShemuKnjizenja(ByVal Firma As String, ByVal sTemplateID As Integer) As String Implements LineWin.CloudGK.ICloudGK.BrisiShemuKnjizenja
            Return MyBase.Channel.BrisiShemuKnjizenja(Firma, sTemplateID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisiShemuKnjizenja(ByVal Firma As String, ByVal sTemplateID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBrisiShemuKnjizenja
            Return MyBase.Channel.BeginBrisiShemuKnjizenja(Firma, sTemplateID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrisiShemuKnjizenja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndBrisiShemuKnjizenja
            Return MyBase.Channel.EndBrisiShemuKnjizenja(result)
        End Function
        
        ''' <summary>
        ''' Two positional values: Firma at index 0 and sTemplateID at index 1.
        ''' </summary>
        Private Function OnBeginBrisiShemuKnjizenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' sTemplateID was boxed as Integer in BrisiShemuKnjizenjaAsync and converts back to
            ' the same value.
            Dim sTemplateID As Integer = CType(inValues(1),Integer)
            Return Me.BeginBrisiShemuKnjizenja(Firma, sTemplateID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element results array, so the service's String reply is Results(0).
        ''' </summary>
        Private Function OnEndBrisiShemuKnjizenja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndBrisiShemuKnjizenja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises BrisiShemuKnjizenjaCompleted when a handler is attached. Any error from the End
        ''' call reaches the handler through e.Error.
        ''' </summary>
        Private Sub OnBrisiShemuKnjizenjaCompleted(ByVal state As Object)
            If (Not (Me.BrisiShemuKnjizenjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiShemuKnjizenjaCompleted(Me, New BrisiShemuKnjizenjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub BrisiShemuKnjizenjaAsync(ByVal Firma As String, ByVal sTemplateID As Integer)
            Me.BrisiShemuKnjizenjaAsync(Firma, sTemplateID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are created lazily and cached per client instance.
        ''' </summary>
        Public Overloads Sub BrisiShemuKnjizenjaAsync(ByVal Firma As String, ByVal sTemplateID As Integer, ByVal userState As Object)
            If (Me.onBeginBrisiShemuKnjizenjaDelegate Is Nothing) Then
                Me.onBeginBrisiShemuKnjizenjaDelegate = AddressOf Me.OnBeginBrisiShemuKnjizenja
            End If
            If (Me.onEndBrisiShemuKnjizenjaDelegate Is Nothing) Then
                Me.onEndBrisiShemuKnjizenjaDelegate = AddressOf Me.OnEndBrisiShemuKnjizenja
            End If
            If (Me.onBrisiShemuKnjizenjaCompletedDelegate Is Nothing) Then
                Me.onBrisiShemuKnjizenjaCompletedDelegate = AddressOf Me.OnBrisiShemuKnjizenjaCompleted
            End If
            ' The argument array {Firma, sTemplateID} matches OnBeginBrisiShemuKnjizenja's indices
            ' 0 and 1.
            MyBase.InvokeAsync(Me.onBeginBrisiShemuKnjizenjaDelegate, New Object() {Firma, sTemplateID}, Me.onEndBrisiShemuKnjizenjaDelegate, Me.onBrisiShemuKnjizenjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DSS DataSet along with the isNew flag. It returns an Integer and passes the
        ''' service's message back through the ByRef sMessage.
        ''' </summary>
        Public Function SnimiShemuKnjizenja(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudGK.ICloudGK.SnimiShemuKnjizenja
            Return MyBase.Channel.SnimiShemuKnjizenja(Firma, isNew, DSS, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiShemuKnjizenja(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSnimiShemuKnjizenja
            Return MyBase.Channel.BeginSnimiShemuKnjizenja(Firma, isNew, DSS, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiShemuKnjizenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudGK.ICloudGK.EndSnimiShemuKnjizenja
            Return MyBase.Channel.EndSnimiShemuKnjizenja(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 2 is cast to DataSet, which is the same object reference placed in the array by
        ''' SnimiShemuKnjizenjaAsync.
        ''' </summary>
        Private Function OnBeginSnimiShemuKnjizenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            ' DSS is passed on as the same reference the caller supplied, with no copy made here.
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginSnimiShemuKnjizenja(Firma, isNew, DSS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts at the String default, Nothing, and is filled by EndSnimiShemuKnjizenja.
        ''' retVal receives the Integer result.
        ''' </summary>
        Private Function OnEndSnimiShemuKnjizenja(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndSnimiShemuKnjizenja(sMessage, result)
            ' Results(0) is the message and Results(1) the Integer returned by the service.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SnimiShemuKnjizenjaCompleted with those results when a handler is attached.
        ''' </summary>
        Private Sub OnSnimiShemuKnjizenjaCompleted(ByVal state As Object)
            If (Not (Me.SnimiShemuKnjizenjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiShemuKnjizenjaCompleted(Me, New SnimiShemuKnjizenjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in this form. The caller reads the reply text from the event, not from
        ''' its own variable.
        ''' </summary>
        Public Overloads Sub SnimiShemuKnjizenjaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMessage As String)
            Me.SnimiShemuKnjizenjaAsync(Firma, isNew, DSS, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are cached on first call, as in the other ...Async methods.
        ''' </summary>
        Public Overloads Sub SnimiShemuKnjizenjaAsync(ByVal Firma As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSnimiShemuKnjizenjaDelegate Is Nothing) Then
                Me.onBeginSnimiShemuKnjizenjaDelegate = AddressOf Me.OnBeginSnimiShemuKnjizenja
            End If
            If (Me.onEndSnimiShemuKnjizenjaDelegate Is Nothing) Then
                Me.onEndSnimiShemuKnjizenjaDelegate = AddressOf Me.OnEndSnimiShemuKnjizenja
            End If
            If (Me.onSnimiShemuKnjizenjaCompletedDelegate Is Nothing) Then
                Me.onSnimiShemuKnjizenjaCompletedDelegate = AddressOf Me.OnSnimiShemuKnjizenjaCompleted
            End If
            ' The order Firma, isNew, DSS, sMessage must match indices 0 to 3 in
            ' OnBeginSnimiShemuKnjizenja.
            MyBase.InvokeAsync(Me.onBeginSnimiShemuKnjizenjaDelegate, New Object() {Firma, isNew, DSS, sMessage}, Me.onEndSnimiShemuKnjizenjaDelegate, Me.onSnimiShemuKnjizenjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a Date from the service for the given identifiers, starting date and year, with
        ''' any message passed back ByRef.
        ''' </summary>
        Public Function GetNalogDatum(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal _datum As Date, ByVal _Godina As Integer, ByRef sMessage As String) As Date Implements LineWin.CloudGK.ICloudGK.GetNalogDatum
            Return MyBase.Channel.GetNalogDatum(Firma, _vn, _nalog, _datum, _Godina, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetNalogDatum(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal _datum As Date, ByVal _Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGetNalogDatum
            Return MyBase.Channel.BeginGetNalogDatum(Firma, _vn, _nalog, _datum, _Godina, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetNalogDatum(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Date Implements LineWin.CloudGK.ICloudGK.EndGetNalogDatum
            Return MyBase.Channel.EndGetNalogDatum(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six positional values are read. _datum at index 3 is a Date and _Godina at index 4 is an
        ''' Integer, matching the types in GetNalogDatumAsync.
        ''' </summary>
        Private Function OnBeginGetNalogDatum(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim _vn As String = CType(inValues(1),String)
            Dim _nalog As String = CType(inValues(2),String)
            ' The boxed Date converts back unchanged, so the exact date and time the caller passed
            ' is sent on.
            Dim _datum As Date = CType(inValues(3),Date)
            Dim _Godina As Integer = CType(inValues(4),Integer)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginGetNalogDatum(Firma, _vn, _nalog, _datum, _Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the message and the returned Date. sMessage begins as Nothing before
        ''' EndGetNalogDatum sets it.
        ''' </summary>
        Private Function OnEndGetNalogDatum(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Date = Me.EndGetNalogDatum(sMessage, result)
            ' Results(0) is the message and Results(1) the Date.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises GetNalogDatumCompleted only when a handler is attached, so no event arguments are
        ''' allocated otherwise.
        ''' </summary>
        Private Sub OnGetNalogDatumCompleted(ByVal state As Object)
            If (Not (Me.GetNalogDatumCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetNalogDatumCompleted(Me, New GetNalogDatumCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub GetNalogDatumAsync(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal _datum As Date, ByVal _Godina As Integer, ByVal sMessage As String)
            Me.GetNalogDatumAsync(Firma, _vn, _nalog, _datum, _Godina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are created on first use and then reused.
        ''' </summary>
        Public Overloads Sub GetNalogDatumAsync(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal _datum As Date, ByVal _Godina As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGetNalogDatumDelegate Is Nothing) Then
                Me.onBeginGetNalogDatumDelegate = AddressOf Me.OnBeginGetNalogDatum
            End If
            If (Me.onEndGetNalogDatumDelegate Is Nothing) Then
                Me.onEndGetNalogDatumDelegate = AddressOf Me.OnEndGetNalogDatum
            End If
            If (Me.onGetNalogDatumCompletedDelegate Is Nothing) Then
                Me.onGetNalogDatumCompletedDelegate = AddressOf Me.OnGetNalogDatumCompleted
            End If
            ' The array order Firma, _vn, _nalog, _datum, _Godina, sMessage is the contract with
            ' OnBeginGetNalogDatum's indices 0 to 5.
            MyBase.InvokeAsync(Me.onBeginGetNalogDatumDelegate, New Object() {Firma, _vn, _nalog, _datum, _Godina, sMessage}, Me.onEndGetNalogDatumDelegate, Me.onGetNalogDatumCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Synchronous call that returns the service's String for the given type and year. sMessage
        ''' is ByRef, so the channel's text is written back to the caller.
        ''' </summary>
        Public Function GetZadnjiNalog(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal gUserGodina As Integer, ByRef sMessage As String) As String Implements LineWin.CloudGK.ICloudGK.GetZadnjiNalog
            Return MyBase.Channel.GetZadnjiNalog(Firma, vrstaNaloga, gUserGodina, sMessage)
        End Function
        
    End Class
    
End Namespace
