' Exposes a set of remote operations of the ICloudGK service contract on the CloudGKClient proxy,
' each in three calling styles. The synchronous method and the Begin/End pair pass straight
' through to MyBase.Channel, the channel that ClientBase creates for the contract. The event-based
' XxxAsync methods pack their arguments into an Object array and give three cached delegates to
' ClientBase.InvokeAsync. OnBeginXxx unpacks that array by position and calls BeginXxx, OnEndXxx
' calls EndXxx and packs the outputs into a results array, and OnXxxCompleted wraps those results
' in typed event args and raises XxxCompleted. Packing and unpacking must use the same index
' order, and operations with ByRef parameters place those returned values in the results array
' ahead of the return value.
Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Blocking call: the request goes out on the ClientBase channel and the thread waits for
        ''' the DataSet reply. Nothing here catches anything, so faults and communication exceptions
        ''' from the channel reach the caller unchanged.
        ''' </summary>
        Public Function PopulateGridKontaPoNalogu(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGridKontaPoNalogu
            Return MyBase.Channel.PopulateGridKontaPoNalogu(FirmaID, VN, Nalog, DatNalog)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking. The channel calls callback when the reply
        ''' arrives, and asyncState travels in the returned IAsyncResult. Each IAsyncResult returned
        ''' here is meant to be passed to EndPopulateGridKontaPoNalogu to obtain the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKontaPoNalogu(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGridKontaPoNalogu
            Return MyBase.Channel.BeginPopulateGridKontaPoNalogu(FirmaID, VN, Nalog, DatNalog, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a Begin call and returns its DataSet. If the reply has not arrived yet, this
        ''' blocks until it does. A failure of the operation surfaces here, not in the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKontaPoNalogu(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGridKontaPoNalogu
            Return MyBase.Channel.EndPopulateGridKontaPoNalogu(result)
        End Function
        
        ''' <summary>
        ''' Begin step given to InvokeAsync. The array is the one built in
        ''' PopulateGridKontaPoNaloguAsync, so index 0 is FirmaID, 1 is VN, 2 is Nalog and 3 is
        ''' DatNalog. Reordering one side without the other would cast the wrong value or throw
        ''' InvalidCastException.
        ''' </summary>
        Private Function OnBeginPopulateGridKontaPoNalogu(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            ' The Date arrives boxed and CType unboxes it. A Nothing in this slot would give the
            ' default Date instead of an error.
            Dim DatNalog As Date = CType(inValues(3),Date)
            Return Me.BeginPopulateGridKontaPoNalogu(FirmaID, VN, Nalog, DatNalog, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End step for InvokeAsync: it finishes the channel call and wraps the DataSet as element
        ''' 0 of the results array that the completed callback later receives as e.Results.
        ''' </summary>
        Private Function OnEndPopulateGridKontaPoNalogu(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGridKontaPoNalogu(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completed step: InvokeAsync passes the InvokeAsyncCompletedEventArgs in as state. It
        ''' posts the call through the synchronization context captured when the Async method was
        ''' called, so a UI caller receives the event on its own thread.
        ''' </summary>
        Private Sub OnPopulateGridKontaPoNaloguCompleted(ByVal state As Object)
            ' PopulateGridKontaPoNaloguCompletedEvent is the hidden backing field that Visual
            ' Basic creates for the event. It is Nothing while no handler is attached, and in that
            ' case the results are dropped without building event args.
            If (Not (Me.PopulateGridKontaPoNaloguCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args
                ' unchanged. A failed call is therefore reported through Error in the event, not
                ' thrown by this method.
                RaiseEvent PopulateGridKontaPoNaloguCompleted(Me, New PopulateGridKontaPoNaloguCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completed events for overlapping
        ''' calls started this way carry no token that tells them apart.
        ''' </summary>
        Public Overloads Sub PopulateGridKontaPoNaloguAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date)
            Me.PopulateGridKontaPoNaloguAsync(FirmaID, VN, Nalog, DatNalog, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point: it returns at once and reports the outcome through
        ''' PopulateGridKontaPoNaloguCompleted.
        ''' </summary>
        Public Overloads Sub PopulateGridKontaPoNaloguAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal userState As Object)
            ' The three delegates are created on the first call and kept in fields of this client
            ' instance. Later calls reuse them instead of allocating new ones.
            If (Me.onBeginPopulateGridKontaPoNaloguDelegate Is Nothing) Then
                Me.onBeginPopulateGridKontaPoNaloguDelegate = AddressOf Me.OnBeginPopulateGridKontaPoNalogu
            End If
            If (Me.onEndPopulateGridKontaPoNaloguDelegate Is Nothing) Then
                Me.onEndPopulateGridKontaPoNaloguDelegate = AddressOf Me.OnEndPopulateGridKontaPoNalogu
            End If
            If (Me.onPopulateGridKontaPoNaloguCompletedDelegate Is Nothing) Then
                Me.onPopulateGridKontaPoNaloguCompletedDelegate = AddressOf Me.OnPopulateGridKontaPoNaloguCompleted
            End If
            ' The array order here sets the indices that OnBeginPopulateGridKontaPoNalogu reads.
            ' InvokeAsync runs the begin delegate, then the end delegate, then the completed
            ' delegate, and carries userState through to the event args.
            MyBase.InvokeAsync(Me.onBeginPopulateGridKontaPoNaloguDelegate, New Object() {FirmaID, VN, Nalog, DatNalog}, Me.onEndPopulateGridKontaPoNaloguDelegate, Me.onPopulateGridKontaPoNaloguCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that forwards all six arguments to the channel and returns the service's
        ''' String reply as received.
        ''' </summary>
        Public Function ZbirniNalogOpcije(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal NizKonta As String, ByVal isZadrziObrJed As Boolean) As String Implements LineWin.CloudGK.ICloudGK.ZbirniNalogOpcije
            Return MyBase.Channel.ZbirniNalogOpcije(FirmaID, VN, NALOG, DATNALOG, NizKonta, isZadrziObrJed)
        End Function
        
        ''' <summary>
        ''' Non-blocking form: the String reply is collected later by passing the IAsyncResult
        ''' returned here to EndZbirniNalogOpcije.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZbirniNalogOpcije(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal NizKonta As String, ByVal isZadrziObrJed As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginZbirniNalogOpcije
            Return MyBase.Channel.BeginZbirniNalogOpcije(FirmaID, VN, NALOG, DATNALOG, NizKonta, isZadrziObrJed, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZbirniNalogOpcije(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndZbirniNalogOpcije
            Return MyBase.Channel.EndZbirniNalogOpcije(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six-slot array from ZbirniNalogOpcijeAsync by position. For example,
        ''' inValues(4) is NizKonta, and inValues(5) is the boxed Boolean isZadrziObrJed, which is
        ''' unboxed here.
        ''' </summary>
        Private Function OnBeginZbirniNalogOpcije(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            Dim DATNALOG As Date = CType(inValues(3),Date)
            Dim NizKonta As String = CType(inValues(4),String)
            Dim isZadrziObrJed As Boolean = CType(inValues(5),Boolean)
            Return Me.BeginZbirniNalogOpcije(FirmaID, VN, NALOG, DATNALOG, NizKonta, isZadrziObrJed, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the String reply as the only element of the results array.
        ''' </summary>
        Private Function OnEndZbirniNalogOpcije(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndZbirniNalogOpcije(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ZbirniNalogOpcijeCompleted only when a handler is subscribed, wrapping the
        ''' generic completion args in ZbirniNalogOpcijeCompletedEventArgs.
        ''' </summary>
        Private Sub OnZbirniNalogOpcijeCompleted(ByVal state As Object)
            If (Not (Me.ZbirniNalogOpcijeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ZbirniNalogOpcijeCompleted(Me, New ZbirniNalogOpcijeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ZbirniNalogOpcijeAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal NizKonta As String, ByVal isZadrziObrJed As Boolean)
            Me.ZbirniNalogOpcijeAsync(FirmaID, VN, NALOG, DATNALOG, NizKonta, isZadrziObrJed, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods. Each operation keeps its own three
        ''' delegate fields, so the cached delegates of different operations never mix.
        ''' </summary>
        Public Overloads Sub ZbirniNalogOpcijeAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal NizKonta As String, ByVal isZadrziObrJed As Boolean, ByVal userState As Object)
            If (Me.onBeginZbirniNalogOpcijeDelegate Is Nothing) Then
                Me.onBeginZbirniNalogOpcijeDelegate = AddressOf Me.OnBeginZbirniNalogOpcije
            End If
            If (Me.onEndZbirniNalogOpcijeDelegate Is Nothing) Then
                Me.onEndZbirniNalogOpcijeDelegate = AddressOf Me.OnEndZbirniNalogOpcije
            End If
            If (Me.onZbirniNalogOpcijeCompletedDelegate Is Nothing) Then
                Me.onZbirniNalogOpcijeCompletedDelegate = AddressOf Me.OnZbirniNalogOpcijeCompleted
            End If
            ' The Date and Boolean are boxed into the array here and unboxed again in
            ' OnBeginZbirniNalogOpcije.
            MyBase.InvokeAsync(Me.onBeginZbirniNalogOpcijeDelegate, New Object() {FirmaID, VN, NALOG, DATNALOG, NizKonta, isZadrziObrJed}, Me.onEndZbirniNalogOpcijeDelegate, Me.onZbirniNalogOpcijeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' isZIP and sMessage are ByRef: the channel call writes the values sent back by the
        ''' service into the caller's variables, and the Byte array is the return value.
        ''' </summary>
        Public Function KompenzacijeWizard_GRID(ByVal gFirmaGUID As String, ByRef isZIP As Boolean, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.KompenzacijeWizard_GRID
            Return MyBase.Channel.KompenzacijeWizard_GRID(gFirmaGUID, isZIP, sMessage)
        End Function
        
        ''' <summary>
        ''' At this stage the ByRef parameters serve only as inputs to the request. The values the
        ''' service returns come back through EndKompenzacijeWizard_GRID, not through the variables
        ''' passed here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacijeWizard_GRID(ByVal gFirmaGUID As String, ByRef isZIP As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacijeWizard_GRID
            Return MyBase.Channel.BeginKompenzacijeWizard_GRID(gFirmaGUID, isZIP, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills isZIP and sMessage from the reply and returns the Byte array. The ByRef outputs
        ''' come before result, following the Begin/End signature shape used for returned
        ''' parameters.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacijeWizard_GRID(ByRef isZIP As Boolean, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndKompenzacijeWizard_GRID
            Return MyBase.Channel.EndKompenzacijeWizard_GRID(isZIP, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks gFirmaGUID, isZIP and sMessage in the order KompenzacijeWizard_GRIDAsync packed
        ''' them. These locals go ByRef into the Begin call, so anything written to them stays local
        ''' and never reaches the array.
        ''' </summary>
        Private Function OnBeginKompenzacijeWizard_GRID(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim gFirmaGUID As String = CType(inValues(0),String)
            Dim isZIP As Boolean = CType(inValues(1),Boolean)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginKompenzacijeWizard_GRID(gFirmaGUID, isZIP, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' ClientBase.GetDefaultValueForInitialization gives the ByRef locals their type defaults,
        ''' False and Nothing. They therefore hold defined values before EndKompenzacijeWizard_GRID
        ''' overwrites them with the reply.
        ''' </summary>
        Private Function OnEndKompenzacijeWizard_GRID(ByVal result As System.IAsyncResult) As Object()
            Dim isZIP As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Byte() = Me.EndKompenzacijeWizard_GRID(isZIP, sMessage, result)
            ' Output order is isZIP at index 0, sMessage at 1 and the Byte array at 2.
            ' KompenzacijeWizard_GRIDCompletedEventArgs receives this array as e.Results, so code
            ' reading the results must use these positions.
            Return New Object() {isZIP, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Passes the completion, including the ByRef outputs carried in Results, on to any
        ''' KompenzacijeWizard_GRIDCompleted handlers.
        ''' </summary>
        Private Sub OnKompenzacijeWizard_GRIDCompleted(ByVal state As Object)
            If (Not (Me.KompenzacijeWizard_GRIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KompenzacijeWizard_GRIDCompleted(Me, New KompenzacijeWizard_GRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the Begin form, this takes isZIP and sMessage ByVal. They are only the values
        ''' sent to the service, and the returned values arrive in the completed event.
        ''' </summary>
        Public Overloads Sub KompenzacijeWizard_GRIDAsync(ByVal gFirmaGUID As String, ByVal isZIP As Boolean, ByVal sMessage As String)
            Me.KompenzacijeWizard_GRIDAsync(gFirmaGUID, isZIP, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, as the other operations do.
        ''' </summary>
        Public Overloads Sub KompenzacijeWizard_GRIDAsync(ByVal gFirmaGUID As String, ByVal isZIP As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKompenzacijeWizard_GRIDDelegate Is Nothing) Then
                Me.onBeginKompenzacijeWizard_GRIDDelegate = AddressOf Me.OnBeginKompenzacijeWizard_GRID
            End If
            If (Me.onEndKompenzacijeWizard_GRIDDelegate Is Nothing) Then
                Me.onEndKompenzacijeWizard_GRIDDelegate = AddressOf Me.OnEndKompenzacijeWizard_GRID
            End If
            If (Me.onKompenzacijeWizard_GRIDCompletedDelegate Is Nothing) Then
                Me.onKompenzacijeWizard_GRIDCompletedDelegate = AddressOf Me.OnKompenzacijeWizard_GRIDCompleted
            End If
            ' Packs the three inputs at positions 0 to 2 for OnBeginKompenzacijeWizard_GRID to
            ' read back.
            MyBase.InvokeAsync(Me.onBeginKompenzacijeWizard_GRIDDelegate, New Object() {gFirmaGUID, isZIP, sMessage}, Me.onEndKompenzacijeWizard_GRIDDelegate, Me.onKompenzacijeWizard_GRIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID and the DataSet DS to the service and returns its
        ''' String reply.
        ''' </summary>
        Public Function KompenzacijeWizard_Snimi(ByVal FirmaID As String, ByVal DS As Global.System.Data.DataSet) As String Implements LineWin.CloudGK.ICloudGK.KompenzacijeWizard_Snimi
            Return MyBase.Channel.KompenzacijeWizard_Snimi(FirmaID, DS)
        End Function
        
        ''' <summary>
        ''' Non-blocking form. The reply String is collected by passing the returned IAsyncResult to
        ''' EndKompenzacijeWizard_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacijeWizard_Snimi(ByVal FirmaID As String, ByVal DS As Global.System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacijeWizard_Snimi
            Return MyBase.Channel.BeginKompenzacijeWizard_Snimi(FirmaID, DS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacijeWizard_Snimi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndKompenzacijeWizard_Snimi
            Return MyBase.Channel.EndKompenzacijeWizard_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnBeginKompenzacijeWizard_Snimi(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType on a reference type is a cast, so a Nothing DS passes through as Nothing
            ' instead of failing here.
            Dim DS As Global.System.Data.DataSet = CType(inValues(1),Global.System.Data.DataSet)
            Return Me.BeginKompenzacijeWizard_Snimi(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element results array holding the String reply.
        ''' </summary>
        Private Function OnEndKompenzacijeWizard_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKompenzacijeWizard_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises KompenzacijeWizard_SnimiCompleted only when a handler is attached. Otherwise the
        ''' reply is discarded.
        ''' </summary>
        Private Sub OnKompenzacijeWizard_SnimiCompleted(ByVal state As Object)
            If (Not (Me.KompenzacijeWizard_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KompenzacijeWizard_SnimiCompleted(Me, New KompenzacijeWizard_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-token overload that forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub KompenzacijeWizard_SnimiAsync(ByVal FirmaID As String, ByVal DS As Global.System.Data.DataSet)
            Me.KompenzacijeWizard_SnimiAsync(FirmaID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same three-delegate caching and InvokeAsync sequence as the other operations, with a
        ''' two-slot argument array.
        ''' </summary>
        Public Overloads Sub KompenzacijeWizard_SnimiAsync(ByVal FirmaID As String, ByVal DS As Global.System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginKompenzacijeWizard_SnimiDelegate Is Nothing) Then
                Me.onBeginKompenzacijeWizard_SnimiDelegate = AddressOf Me.OnBeginKompenzacijeWizard_Snimi
            End If
            If (Me.onEndKompenzacijeWizard_SnimiDelegate Is Nothing) Then
                Me.onEndKompenzacijeWizard_SnimiDelegate = AddressOf Me.OnEndKompenzacijeWizard_Snimi
            End If
            If (Me.onKompenzacijeWizard_SnimiCompletedDelegate Is Nothing) Then
                Me.onKompenzacijeWizard_SnimiCompletedDelegate = AddressOf Me.OnKompenzacijeWizard_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKompenzacijeWizard_SnimiDelegate, New Object() {FirmaID, DS}, Me.onEndKompenzacijeWizard_SnimiDelegate, Me.onKompenzacijeWizard_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends firmaID and xres1 and returns the service's DataSet.
        ''' </summary>
        Public Function PopulateCBOGodinaSSInventura(ByVal firmaID As String, ByVal xres1 As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateCBOGodinaSSInventura
            Return MyBase.Channel.PopulateCBOGodinaSSInventura(firmaID, xres1)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodinaSSInventura(ByVal firmaID As String, ByVal xres1 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateCBOGodinaSSInventura
            Return MyBase.Channel.BeginPopulateCBOGodinaSSInventura(firmaID, xres1, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodinaSSInventura(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateCBOGodinaSSInventura
            Return MyBase.Channel.EndPopulateCBOGodinaSSInventura(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is firmaID and index 1 is xres1, matching the array built in
        ''' PopulateCBOGodinaSSInventuraAsync.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodinaSSInventura(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim xres1 As String = CType(inValues(1),String)
            Return Me.BeginPopulateCBOGodinaSSInventura(firmaID, xres1, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet reply as element 0 of the results.
        ''' </summary>
        Private Function OnEndPopulateCBOGodinaSSInventura(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodinaSSInventura(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateCBOGodinaSSInventuraCompleted with the typed args only if a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaSSInventuraCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaSSInventuraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaSSInventuraCompleted(Me, New PopulateCBOGodinaSSInventuraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateCBOGodinaSSInventuraAsync(ByVal firmaID As String, ByVal xres1 As String)
            Me.PopulateCBOGodinaSSInventuraAsync(firmaID, xres1, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and starts the call through InvokeAsync, with
        ''' firmaID and xres1 at positions 0 and 1.
        ''' </summary>
        Public Overloads Sub PopulateCBOGodinaSSInventuraAsync(ByVal firmaID As String, ByVal xres1 As String, ByVal userState As Object)
            If (Me.onBeginPopulateCBOGodinaSSInventuraDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaSSInventuraDelegate = AddressOf Me.OnBeginPopulateCBOGodinaSSInventura
            End If
            If (Me.onEndPopulateCBOGodinaSSInventuraDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaSSInventuraDelegate = AddressOf Me.OnEndPopulateCBOGodinaSSInventura
            End If
            If (Me.onPopulateCBOGodinaSSInventuraCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaSSInventuraCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaSSInventuraCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaSSInventuraDelegate, New Object() {firmaID, xres1}, Me.onEndPopulateCBOGodinaSSInventuraDelegate, Me.onPopulateCBOGodinaSSInventuraCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends firmaID and Godina, both Strings, and returns the DataSet
        ''' reply.
        ''' </summary>
        Public Function PopulateGRIDZagSSInventura(ByVal firmaID As String, ByVal Godina As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGRIDZagSSInventura
            Return MyBase.Channel.PopulateGRIDZagSSInventura(firmaID, Godina)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGRIDZagSSInventura(ByVal firmaID As String, ByVal Godina As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGRIDZagSSInventura
            Return MyBase.Channel.BeginPopulateGRIDZagSSInventura(firmaID, Godina, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGRIDZagSSInventura(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGRIDZagSSInventura
            Return MyBase.Channel.EndPopulateGRIDZagSSInventura(result)
        End Function
        
        ''' <summary>
        ''' Godina is read from index 1 as a String, as packed by PopulateGRIDZagSSInventuraAsync.
        ''' </summary>
        Private Function OnBeginPopulateGRIDZagSSInventura(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Godina As String = CType(inValues(1),String)
            Return Me.BeginPopulateGRIDZagSSInventura(firmaID, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element results array holding the DataSet.
        ''' </summary>
        Private Function OnEndPopulateGRIDZagSSInventura(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGRIDZagSSInventura(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds PopulateGRIDZagSSInventuraCompletedEventArgs from the generic completion only
        ''' when a handler is subscribed.
        ''' </summary>
        Private Sub OnPopulateGRIDZagSSInventuraCompleted(ByVal state As Object)
            If (Not (Me.PopulateGRIDZagSSInventuraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGRIDZagSSInventuraCompleted(Me, New PopulateGRIDZagSSInventuraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PopulateGRIDZagSSInventuraAsync(ByVal firmaID As String, ByVal Godina As String)
            Me.PopulateGRIDZagSSInventuraAsync(firmaID, Godina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same begin, end and completed sequence through InvokeAsync, passing userState through to
        ''' the event args.
        ''' </summary>
        Public Overloads Sub PopulateGRIDZagSSInventuraAsync(ByVal firmaID As String, ByVal Godina As String, ByVal userState As Object)
            If (Me.onBeginPopulateGRIDZagSSInventuraDelegate Is Nothing) Then
                Me.onBeginPopulateGRIDZagSSInventuraDelegate = AddressOf Me.OnBeginPopulateGRIDZagSSInventura
            End If
            If (Me.onEndPopulateGRIDZagSSInventuraDelegate Is Nothing) Then
                Me.onEndPopulateGRIDZagSSInventuraDelegate = AddressOf Me.OnEndPopulateGRIDZagSSInventura
            End If
            If (Me.onPopulateGRIDZagSSInventuraCompletedDelegate Is Nothing) Then
                Me.onPopulateGRIDZagSSInventuraCompletedDelegate = AddressOf Me.OnPopulateGRIDZagSSInventuraCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGRIDZagSSInventuraDelegate, New Object() {firmaID, Godina}, Me.onEndPopulateGRIDZagSSInventuraDelegate, Me.onPopulateGRIDZagSSInventuraCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' ZagID is an Integer, so in the event-based path it is boxed into the argument array and
        ''' unboxed again in OnBeginPopulateGRIDStaSSInventura.
        ''' </summary>
        Public Function PopulateGRIDStaSSInventura(ByVal firmaID As String, ByVal ZagID As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGRIDStaSSInventura
            Return MyBase.Channel.PopulateGRIDStaSSInventura(firmaID, ZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGRIDStaSSInventura(ByVal firmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGRIDStaSSInventura
            Return MyBase.Channel.BeginPopulateGRIDStaSSInventura(firmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGRIDStaSSInventura(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGRIDStaSSInventura
            Return MyBase.Channel.EndPopulateGRIDStaSSInventura(result)
        End Function
        
        Private Function OnBeginPopulateGRIDStaSSInventura(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            ' Unboxing with CType: an Integer in the slot converts directly, and a Nothing would
            ' give 0 instead of an error.
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGRIDStaSSInventura(firmaID, ZagID, callback, asyncState)
        End Function
        
        Private Function OnEndPopulateGRIDStaSSInventura(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGRIDStaSSInventura(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGRIDStaSSInventuraCompleted only while a handler is attached.
        ''' </summary>
        Private Sub OnPopulateGRIDStaSSInventuraCompleted(ByVal state As Object)
            If (Not (Me.PopulateGRIDStaSSInventuraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGRIDStaSSInventuraCompleted(Me, New PopulateGRIDStaSSInventuraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-token overload that forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub PopulateGRIDStaSSInventuraAsync(ByVal firmaID As String, ByVal ZagID As Integer)
            Me.PopulateGRIDStaSSInventuraAsync(firmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and packs firmaID and ZagID at positions 0 and 1.
        ''' </summary>
        Public Overloads Sub PopulateGRIDStaSSInventuraAsync(ByVal firmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGRIDStaSSInventuraDelegate Is Nothing) Then
                Me.onBeginPopulateGRIDStaSSInventuraDelegate = AddressOf Me.OnBeginPopulateGRIDStaSSInventura
            End If
            If (Me.onEndPopulateGRIDStaSSInventuraDelegate Is Nothing) Then
                Me.onEndPopulateGRIDStaSSInventuraDelegate = AddressOf Me.OnEndPopulateGRIDStaSSInventura
            End If
            If (Me.onPopulateGRIDStaSSInventuraCompletedDelegate Is Nothing) Then
                Me.onPopulateGRIDStaSSInventuraCompletedDelegate = AddressOf Me.OnPopulateGRIDStaSSInventuraCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPopulateGRIDStaSSInventuraDelegate, New Object() {firmaID, ZagID}, Me.onEndPopulateGRIDStaSSInventuraDelegate, Me.onPopulateGRIDStaSSInventuraCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMesage is ByRef: the message returned with the reply is written back into the caller's
        ''' variable, and the DataSet is the return value.
        ''' </summary>
        Public Function DospPotDok(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.DospPotDok
            Return MyBase.Channel.DospPotDok(FirmaID, Partner, NaDan, sMesage)
        End Function
        
        ''' <summary>
        ''' sMesage here is only the value sent with the request. The returned message is read
        ''' through EndDospPotDok.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDospPotDok(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByRef sMesage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginDospPotDok
            Return MyBase.Channel.BeginDospPotDok(FirmaID, Partner, NaDan, sMesage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the returned sMesage into the caller's variable and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDospPotDok(ByRef sMesage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndDospPotDok
            Return MyBase.Channel.EndDospPotDok(sMesage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks four slots: index 2 is the boxed Date NaDan and index 3 is the outgoing sMesage.
        ''' </summary>
        Private Function OnBeginDospPotDok(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim NaDan As Date = CType(inValues(2),Date)
            Dim sMesage As String = CType(inValues(3),String)
            Return Me.BeginDospPotDok(FirmaID, Partner, NaDan, sMesage, callback, asyncState)
        End Function
        
        Private Function OnEndDospPotDok(ByVal result As System.IAsyncResult) As Object()
            ' sMesage starts at the String default, Nothing, until EndDospPotDok fills it from the
            ' reply.
            Dim sMesage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndDospPotDok(sMesage, result)
            ' sMesage sits at index 0 and the DataSet at index 1, the order
            ' DospPotDokCompletedEventArgs receives as e.Results.
            Return New Object() {sMesage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the completion for DospPotDokCompleted handlers only when any are attached.
        ''' </summary>
        Private Sub OnDospPotDokCompleted(ByVal state As Object)
            If (Not (Me.DospPotDokCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent DospPotDokCompleted(Me, New DospPotDokCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes sMesage ByVal as an outgoing value only and forwards with userState set to Nothing
        ''' to the overload that also accepts a user state token.
        ''' </summary>
        Public Overloads Sub DospPotDokAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal sMesage As String)
            Me.DospPotDokAsync(FirmaID, Partner, NaDan, sMesage, Nothing)
        End Sub
        
    End Class
End Namespace
