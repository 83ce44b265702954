' Client-side operations of the ICloudGK service contract, each offered in three shapes that all
' end at the same base-class channel call. The synchronous method forwards straight to Channel.
' The Begin/End pair exposes the IAsyncResult pattern. The XAsync method hands a begin, an end and
' a completion delegate to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin delegate with the
' arguments packed in an Object array, which OnBegin unpacks by fixed index before calling Begin.
' When the reply arrives it calls OnEnd, which gathers the by-reference values and the return
' value into a new array, and then passes that array to OnCompleted, which raises the matching
' Completed event.
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Starts the call through the event-based pattern. The three delegate fields are created
        ''' only on the first call and reused by every later call on this client instance.
        ''' </summary>
        Public Overloads Sub KarticeIzvjestajBrziCrnaListaAsync(ByVal ZaKupca As String, ByVal ZProps As String, ByVal xNizResursa As String, ByVal userState As Object)
            If (Me.onBeginKarticeIzvjestajBrziCrnaListaDelegate Is Nothing) Then
                Me.onBeginKarticeIzvjestajBrziCrnaListaDelegate = AddressOf Me.OnBeginKarticeIzvjestajBrziCrnaLista
            End If
            If (Me.onEndKarticeIzvjestajBrziCrnaListaDelegate Is Nothing) Then
                Me.onEndKarticeIzvjestajBrziCrnaListaDelegate = AddressOf Me.OnEndKarticeIzvjestajBrziCrnaLista
            End If
            If (Me.onKarticeIzvjestajBrziCrnaListaCompletedDelegate Is Nothing) Then
                Me.onKarticeIzvjestajBrziCrnaListaCompletedDelegate = AddressOf Me.OnKarticeIzvjestajBrziCrnaListaCompleted
            End If
            ' The three strings are boxed in parameter order, and the begin delegate receives this
            ' array as its inValues. userState travels unchanged to the completion step, so a
            ' caller running overlapping calls can tell them apart.
            Me.InvokeAsync(Me.onBeginKarticeIzvjestajBrziCrnaListaDelegate, New Object() {ZaKupca, ZProps, xNizResursa}, Me.onEndKarticeIzvjestajBrziCrnaListaDelegate, Me.onKarticeIzvjestajBrziCrnaListaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives. sMessage is passed by reference to the channel, so on
        ''' return it holds whatever value the reply carries for it.
        ''' </summary>
        Public Function PopulateTreeListView(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateTreeListView
            Return MyBase.Channel.PopulateTreeListView(Firma, iVrsta, iMjesec, iGodina, sMessage)
        End Function
        
        ''' <summary>
        ''' Under the service-model asynchronous pattern, the value of sMessage given here goes out
        ''' with the request. The reply's value for sMessage is only available through
        ''' EndPopulateTreeListView.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateTreeListView(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateTreeListView
            Return MyBase.Channel.BeginPopulateTreeListView(Firma, iVrsta, iMjesec, iGodina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by the matching Begin call. It waits for the
        ''' reply if it is called early, and it rethrows any fault from the call.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateTreeListView(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateTreeListView
            Return MyBase.Channel.EndPopulateTreeListView(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. The indexes match the order PopulateTreeListViewAsync
        ''' packed: 0 Firma, 1 iVrsta, 2 iMjesec, 3 iGodina, 4 sMessage.
        ''' </summary>
        Private Function OnBeginPopulateTreeListView(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' CType unboxes the element. The Async method boxed a Short here, so the conversion is
            ' direct. A wider number at this index would go through the runtime's conversion and
            ' throw OverflowException if it did not fit in a Short.
            Dim iVrsta As Short = CType(inValues(1),Short)
            Dim iMjesec As Short = CType(inValues(2),Short)
            Dim iGodina As Short = CType(inValues(3),Short)
            ' This is a local copy. Anything the service returns for sMessage comes back through
            ' OnEndPopulateTreeListView, not through this path.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginPopulateTreeListView(Firma, iVrsta, iMjesec, iGodina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. InvokeAsync runs it once the channel signals completion, and the array it
        ''' returns becomes e.Results in the completion step.
        ''' </summary>
        Private Function OnEndPopulateTreeListView(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, Nothing for String, as
            ' a placeholder. EndPopulateTreeListView then overwrites it through its ByRef
            ' parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPopulateTreeListView(sMessage, result)
            ' The by-reference value comes first and the return value second: {sMessage, DataSet}.
            ' PopulateTreeListViewCompletedEventArgs is built from this array, so the two must
            ' keep the same order.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate. InvokeAsync posts it through the synchronization context captured
        ''' when the call started, so in a UI application the handlers run on the thread that called
        ''' PopulateTreeListViewAsync.
        ''' </summary>
        Private Sub OnPopulateTreeListViewCompleted(ByVal state As Object)
            ' PopulateTreeListViewCompletedEvent is the event's hidden backing field and is
            ' Nothing while no handler is attached. In that case the reply is dropped without
            ' building any event args.
            If (Not (Me.PopulateTreeListViewCompletedEvent) Is Nothing) Then
                ' ClientBase supplies state as InvokeAsyncCompletedEventArgs. If the End call
                ' threw, Error holds the exception and Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs)
                ' The args are rebuilt as the operation's own event-args type, so handlers get
                ' typed access instead of the generic Results array.
                RaiseEvent PopulateTreeListViewCompleted(Me, New PopulateTreeListViewCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. sMessage is taken by value here, so the service's reply for
        ''' it reaches callers only through the completed event.
        ''' </summary>
        Public Overloads Sub PopulateTreeListViewAsync(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal sMessage As String)
            Me.PopulateTreeListViewAsync(Firma, iVrsta, iMjesec, iGodina, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub PopulateTreeListViewAsync(ByVal Firma As String, ByVal iVrsta As Short, ByVal iMjesec As Short, ByVal iGodina As Short, ByVal sMessage As String, ByVal userState As Object)
            ' The delegates are created lazily and kept for the life of the client, so all calls
            ' of this operation share one set.
            If (Me.onBeginPopulateTreeListViewDelegate Is Nothing) Then
                Me.onBeginPopulateTreeListViewDelegate = AddressOf Me.OnBeginPopulateTreeListView
            End If
            If (Me.onEndPopulateTreeListViewDelegate Is Nothing) Then
                Me.onEndPopulateTreeListViewDelegate = AddressOf Me.OnEndPopulateTreeListView
            End If
            If (Me.onPopulateTreeListViewCompletedDelegate Is Nothing) Then
                Me.onPopulateTreeListViewCompletedDelegate = AddressOf Me.OnPopulateTreeListViewCompleted
            End If
            ' This argument order fixes the indexes OnBeginPopulateTreeListView reads. iVrsta,
            ' iMjesec and iGodina are boxed as Short.
            Me.InvokeAsync(Me.onBeginPopulateTreeListViewDelegate, New Object() {Firma, iVrsta, iMjesec, iGodina, sMessage}, Me.onEndPopulateTreeListViewDelegate, Me.onPopulateTreeListViewCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards to the channel and returns the reply as a Byte array instead of a DataSet. This
        ''' proxy does not interpret the bytes.
        ''' </summary>
        Public Function PopulateTreeListView_Byte(ByVal Firma As String, ByVal iStatus As Boolean, ByVal Period As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.PopulateTreeListView_Byte
            Return MyBase.Channel.PopulateTreeListView_Byte(Firma, iStatus, Period, sMessage)
        End Function
        
        ''' <summary>
        ''' As with the other Begin methods, the value of sMessage goes out with the request. The
        ''' replied value is read through EndPopulateTreeListView_Byte.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateTreeListView_Byte(ByVal Firma As String, ByVal iStatus As Boolean, ByVal Period As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateTreeListView_Byte
            Return MyBase.Channel.BeginPopulateTreeListView_Byte(Firma, iStatus, Period, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from BeginPopulateTreeListView_Byte. It fills sMessage by
        ''' reference and returns the byte payload.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateTreeListView_Byte(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndPopulateTreeListView_Byte
            Return MyBase.Channel.EndPopulateTreeListView_Byte(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate with indexes 0 Firma, 1 iStatus, 2 Period, 3 sMessage. These follow the
        ''' array built in PopulateTreeListView_ByteAsync.
        ''' </summary>
        Private Function OnBeginPopulateTreeListView_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' The boxed Boolean unboxes directly. Reordering the packed array would put a String
            ' here and break the conversion.
            Dim iStatus As Boolean = CType(inValues(1),Boolean)
            Dim Period As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPopulateTreeListView_Byte(Firma, iStatus, Period, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. The placeholder sMessage starts as Nothing and is overwritten by the End
        ''' call.
        ''' </summary>
        Private Function OnEndPopulateTreeListView_Byte(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndPopulateTreeListView_Byte(sMessage, result)
            ' The results array is {sMessage, Byte()}, the same layout as the DataSet variant but
            ' with a byte array in the second slot.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateTreeListView_ByteCompleted only when a handler is attached. Otherwise the
        ''' finished call is discarded silently.
        ''' </summary>
        Private Sub OnPopulateTreeListView_ByteCompleted(ByVal state As Object)
            If (Not (Me.PopulateTreeListView_ByteCompletedEvent) Is Nothing) Then
                ' If the End call threw, e.Error holds the exception and e.Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateTreeListView_ByteCompleted(Me, New PopulateTreeListView_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so concurrent calls started through this overload cannot be
        ''' distinguished in their completion handlers.
        ''' </summary>
        Public Overloads Sub PopulateTreeListView_ByteAsync(ByVal Firma As String, ByVal iStatus As Boolean, ByVal Period As String, ByVal sMessage As String)
            Me.PopulateTreeListView_ByteAsync(Firma, iStatus, Period, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub PopulateTreeListView_ByteAsync(ByVal Firma As String, ByVal iStatus As Boolean, ByVal Period As String, ByVal sMessage As String, ByVal userState As Object)
            ' The delegate fields are set on first use only, so later calls of this operation
            ' reuse the same delegate objects.
            If (Me.onBeginPopulateTreeListView_ByteDelegate Is Nothing) Then
                Me.onBeginPopulateTreeListView_ByteDelegate = AddressOf Me.OnBeginPopulateTreeListView_Byte
            End If
            If (Me.onEndPopulateTreeListView_ByteDelegate Is Nothing) Then
                Me.onEndPopulateTreeListView_ByteDelegate = AddressOf Me.OnEndPopulateTreeListView_Byte
            End If
            If (Me.onPopulateTreeListView_ByteCompletedDelegate Is Nothing) Then
                Me.onPopulateTreeListView_ByteCompletedDelegate = AddressOf Me.OnPopulateTreeListView_ByteCompleted
            End If
            ' The order Firma, iStatus, Period, sMessage is the one
            ' OnBeginPopulateTreeListView_Byte unpacks by index.
            Me.InvokeAsync(Me.onBeginPopulateTreeListView_ByteDelegate, New Object() {Firma, iStatus, Period, sMessage}, Me.onEndPopulateTreeListView_ByteDelegate, Me.onPopulateTreeListView_ByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This operation has no by-reference parameters, so the reply carries only the DataSet.
        ''' </summary>
        Public Function PopulateGrid(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.PopulateGrid
            Return MyBase.Channel.PopulateGrid(Firma, VN, Nalog, Godina, Knjizeno)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns immediately. The DataSet is obtained by passing the returned
        ''' IAsyncResult to EndPopulateGrid.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGrid(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPopulateGrid
            Return MyBase.Channel.BeginPopulateGrid(Firma, VN, Nalog, Godina, Knjizeno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Rethrows any fault from the call and otherwise returns the reply's DataSet.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndPopulateGrid
            Return MyBase.Channel.EndPopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Begin delegate with indexes 0 Firma, 1 VN, 2 Nalog, 3 Godina, 4 Knjizeno, as packed by
        ''' PopulateGridAsync.
        ''' </summary>
        Private Function OnBeginPopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            ' Knjizeno was boxed as a Byte, so it unboxes directly here.
            Dim Knjizeno As Byte = CType(inValues(4),Byte)
            Return Me.BeginPopulateGrid(Firma, VN, Nalog, Godina, Knjizeno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no by-reference values, the results array holds a single element, the DataSet at
        ''' index 0.
        ''' </summary>
        Private Function OnEndPopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate. It does nothing when no handler is attached to
        ''' PopulateGridCompleted.
        ''' </summary>
        Private Sub OnPopulateGridCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridCompletedEvent) Is Nothing) Then
                ' If EndPopulateGrid threw, e.Error is set and e.Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridCompleted(Me, New PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PopulateGridAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte)
            Me.PopulateGridAsync(Firma, VN, Nalog, Godina, Knjizeno, Nothing)
        End Sub
        
        Public Overloads Sub PopulateGridAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Short, ByVal Knjizeno As Byte, ByVal userState As Object)
            ' The three delegates are created only on the first call for this operation.
            If (Me.onBeginPopulateGridDelegate Is Nothing) Then
                Me.onBeginPopulateGridDelegate = AddressOf Me.OnBeginPopulateGrid
            End If
            If (Me.onEndPopulateGridDelegate Is Nothing) Then
                Me.onEndPopulateGridDelegate = AddressOf Me.OnEndPopulateGrid
            End If
            If (Me.onPopulateGridCompletedDelegate Is Nothing) Then
                Me.onPopulateGridCompletedDelegate = AddressOf Me.OnPopulateGridCompleted
            End If
            ' Godina is boxed as Short and Knjizeno as Byte. These types must match the CType
            ' targets in OnBeginPopulateGrid.
            Me.InvokeAsync(Me.onBeginPopulateGridDelegate, New Object() {Firma, VN, Nalog, Godina, Knjizeno}, Me.onEndPopulateGridDelegate, Me.onPopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole request is one GK_SS_SnimiReq and the reply is one
        ''' GK_SS_SnimiResponse. It is marked Advanced so editors favour the flattened overload
        ''' below.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function SnimiStavku(ByVal request As LineWin.CloudGK.GK_SS_SnimiReq) As LineWin.CloudGK.GK_SS_SnimiResponse Implements LineWin.CloudGK.ICloudGK.SnimiStavku
            Return MyBase.Channel.SnimiStavku(request)
        End Function
        
        ''' <summary>
        ''' Flattened overload. It copies the three inputs into a new request, sends it, and unpacks
        ''' the response: tmpGuid and sMessage go into the Out parameters and NoviID is the return
        ''' value. For example, a reply with NoviID 12 and tmpGuid 5 returns 12 and sets tmpGuid to
        ''' 5.
        ''' </summary>
        Public Function SnimiStavku(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpGuid As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Integer
            Dim inValue As LineWin.CloudGK.GK_SS_SnimiReq = New LineWin.CloudGK.GK_SS_SnimiReq()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            ' The cast routes the call through the interface member, which forwards the request
            ' object to the channel.
            Dim retVal As LineWin.CloudGK.GK_SS_SnimiResponse = CType(Me,LineWin.CloudGK.ICloudGK).SnimiStavku(inValue)
            ' If the call above throws, these assignments never run, and tmpGuid and sMessage keep
            ' whatever the caller passed in.
            tmpGuid = retVal.tmpGuid
            sMessage = retVal.sMessage
            Return retVal.NoviID
        End Function
        
        ''' <summary>
        ''' Request-object form of the asynchronous start. Its result must be finished with one of
        ''' the EndSnimiStavku overloads.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStavku(ByVal request As LineWin.CloudGK.GK_SS_SnimiReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginSnimiStavku
            Return MyBase.Channel.BeginSnimiStavku(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous flattened overload and starts it. The Out
        ''' values become available only through the matching EndSnimiStavku overload.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginSnimiStavku(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudGK.GK_SS_SnimiReq = New LineWin.CloudGK.GK_SS_SnimiReq()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.DSS = DSS
            Return CType(Me,LineWin.CloudGK.ICloudGK).BeginSnimiStavku(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole response object, and rethrows any fault from the call.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStavku(ByVal result As System.IAsyncResult) As LineWin.CloudGK.GK_SS_SnimiResponse Implements LineWin.CloudGK.ICloudGK.EndSnimiStavku
            Return MyBase.Channel.EndSnimiStavku(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the response exactly like the synchronous overload: tmpGuid and sMessage by
        ''' reference, NoviID as the return value.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndSnimiStavku(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef tmpGuid As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Integer
            Dim retVal As LineWin.CloudGK.GK_SS_SnimiResponse = CType(Me,LineWin.CloudGK.ICloudGK).EndSnimiStavku(result)
            tmpGuid = retVal.tmpGuid
            sMessage = retVal.sMessage
            Return retVal.NoviID
        End Function
        
        ''' <summary>
        ''' Begin delegate with indexes 0 FirmaID, 1 isNew, 2 DSS, following the array built in
        ''' SnimiStavkuAsync. DSS is passed on as the same DataSet reference.
        ''' </summary>
        Private Function OnBeginSnimiStavku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim DSS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSnimiStavku(FirmaID, isNew, DSS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This results array has three elements, {tmpGuid, sMessage, NoviID}, with both Out values
        ''' ahead of the return value.
        ''' </summary>
        Private Function OnEndSnimiStavku(ByVal result As System.IAsyncResult) As Object()
            ' The placeholders are 0 and Nothing, and both are overwritten by EndSnimiStavku
            ' through ByRef.
            Dim tmpGuid As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndSnimiStavku(result, tmpGuid, sMessage)
            Return New Object() {tmpGuid, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SnimiStavkuCompleted only when a handler is attached. The event args are built
        ''' from the three-element results array described above.
        ''' </summary>
        Private Sub OnSnimiStavkuCompleted(ByVal state As Object)
            If (Not (Me.SnimiStavkuCompletedEvent) Is Nothing) Then
                ' If the End call threw, e.Error holds the exception and e.Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SnimiStavkuCompleted(Me, New SnimiStavkuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. There is no sMessage input here, because for this operation
        ''' it is only returned.
        ''' </summary>
        Public Overloads Sub SnimiStavkuAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet)
            Me.SnimiStavkuAsync(FirmaID, isNew, DSS, Nothing)
        End Sub
        
        Public Overloads Sub SnimiStavkuAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal DSS As System.Data.DataSet, ByVal userState As Object)
            ' The delegate fields are created lazily and reused by every later SnimiStavkuAsync
            ' call on this client.
            If (Me.onBeginSnimiStavkuDelegate Is Nothing) Then
                Me.onBeginSnimiStavkuDelegate = AddressOf Me.OnBeginSnimiStavku
            End If
            If (Me.onEndSnimiStavkuDelegate Is Nothing) Then
                Me.onEndSnimiStavkuDelegate = AddressOf Me.OnEndSnimiStavku
            End If
            If (Me.onSnimiStavkuCompletedDelegate Is Nothing) Then
                Me.onSnimiStavkuCompletedDelegate = AddressOf Me.OnSnimiStavkuCompleted
            End If
            ' The array order FirmaID, isNew, DSS fixes the indexes read by OnBeginSnimiStavku.
            Me.InvokeAsync(Me.onBeginSnimiStavkuDelegate, New Object() {FirmaID, isNew, DSS}, Me.onEndSnimiStavkuDelegate, Me.onSnimiStavkuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the service's Boolean. All four inputs pass to the channel unchanged, and
        ''' sMessage comes back by reference.
        ''' </summary>
        Public Function BrisiStavku(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal NemojPisatiLog As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.BrisiStavku
            Return MyBase.Channel.BrisiStavku(Firma, xStavke, isDDC, NemojPisatiLog, sMessage)
        End Function
        
        ''' <summary>
        ''' The value of sMessage here goes out with the request. The replied value is read through
        ''' EndBrisiStavku.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginBrisiStavku(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal NemojPisatiLog As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBrisiStavku
            Return MyBase.Channel.BeginBrisiStavku(Firma, xStavke, isDDC, NemojPisatiLog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' By-reference value first, IAsyncResult last, matching the contract. It fills sMessage
        ''' and returns the Boolean.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndBrisiStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndBrisiStavku
            Return MyBase.Channel.EndBrisiStavku(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate with indexes 0 Firma, 1 xStavke, 2 isDDC, 3 NemojPisatiLog, 4 sMessage,
        ''' as packed by BrisiStavkuAsync.
        ''' </summary>
        Private Function OnBeginBrisiStavku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim xStavke As String = CType(inValues(1),String)
            Dim isDDC As Boolean = CType(inValues(2),Boolean)
            Dim NemojPisatiLog As Boolean = CType(inValues(3),Boolean)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginBrisiStavku(Firma, xStavke, isDDC, NemojPisatiLog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, Boolean}. The placeholder Nothing is replaced by the reply's value.
        ''' </summary>
        Private Function OnEndBrisiStavku(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndBrisiStavku(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate. It skips building event args when BrisiStavkuCompleted has no
        ''' handlers.
        ''' </summary>
        Private Sub OnBrisiStavkuCompleted(ByVal state As Object)
            If (Not (Me.BrisiStavkuCompletedEvent) Is Nothing) Then
                ' If the End call threw, e.Error carries the exception and e.Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrisiStavkuCompleted(Me, New BrisiStavkuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. sMessage is taken by value, so the replied text is only
        ''' seen in the completed event.
        ''' </summary>
        Public Overloads Sub BrisiStavkuAsync(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal NemojPisatiLog As Boolean, ByVal sMessage As String)
            Me.BrisiStavkuAsync(Firma, xStavke, isDDC, NemojPisatiLog, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub BrisiStavkuAsync(ByVal Firma As String, ByVal xStavke As String, ByVal isDDC As Boolean, ByVal NemojPisatiLog As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' The delegates are initialised on first use and shared by all later BrisiStavkuAsync
            ' calls.
            If (Me.onBeginBrisiStavkuDelegate Is Nothing) Then
                Me.onBeginBrisiStavkuDelegate = AddressOf Me.OnBeginBrisiStavku
            End If
            If (Me.onEndBrisiStavkuDelegate Is Nothing) Then
                Me.onEndBrisiStavkuDelegate = AddressOf Me.OnEndBrisiStavku
            End If
            If (Me.onBrisiStavkuCompletedDelegate Is Nothing) Then
                Me.onBrisiStavkuCompletedDelegate = AddressOf Me.OnBrisiStavkuCompleted
            End If
            ' The two Boolean flags are boxed in this order, so swapping them here without
            ' changing OnBeginBrisiStavku would silently exchange their meanings.
            Me.InvokeAsync(Me.onBeginBrisiStavkuDelegate, New Object() {Firma, xStavke, isDDC, NemojPisatiLog, sMessage}, Me.onEndBrisiStavkuDelegate, Me.onBrisiStavkuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends Firma and a whole DataSet in one call and returns the service's Boolean, with
        ''' sMessage coming back by reference.
        ''' </summary>
        Public Function RazmjenaGK(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.RazmjenaGK
            Return MyBase.Channel.RazmjenaGK(Firma, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' The DataSet is handed to the channel for sending with the request. The replied sMessage
        ''' comes from EndRazmjenaGK.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginRazmjenaGK(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginRazmjenaGK
            Return MyBase.Channel.BeginRazmjenaGK(Firma, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginRazmjenaGK and rethrows any fault.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndRazmjenaGK(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndRazmjenaGK
            Return MyBase.Channel.EndRazmjenaGK(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate with indexes 0 Firma, 1 DS, 2 sMessage.
        ''' </summary>
        Private Function OnBeginRazmjenaGK(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginRazmjenaGK(Firma, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, Boolean}, the layout RazmjenaGKCompletedEventArgs is built from.
        ''' </summary>
        Private Function OnEndRazmjenaGK(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndRazmjenaGK(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate. It drops the result when no handler is attached to
        ''' RazmjenaGKCompleted.
        ''' </summary>
        Private Sub OnRazmjenaGKCompleted(ByVal state As Object)
            If (Not (Me.RazmjenaGKCompletedEvent) Is Nothing) Then
                ' If the End call threw, e.Error is set and e.Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent RazmjenaGKCompleted(Me, New RazmjenaGKCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub RazmjenaGKAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.RazmjenaGKAsync(Firma, DS, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub RazmjenaGKAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            ' This operation has its own delegate fields, created on first use and separate from
            ' those of RazmjenaSS.
            If (Me.onBeginRazmjenaGKDelegate Is Nothing) Then
                Me.onBeginRazmjenaGKDelegate = AddressOf Me.OnBeginRazmjenaGK
            End If
            If (Me.onEndRazmjenaGKDelegate Is Nothing) Then
                Me.onEndRazmjenaGKDelegate = AddressOf Me.OnEndRazmjenaGK
            End If
            If (Me.onRazmjenaGKCompletedDelegate Is Nothing) Then
                Me.onRazmjenaGKCompletedDelegate = AddressOf Me.OnRazmjenaGKCompleted
            End If
            ' The order Firma, DS, sMessage is the one OnBeginRazmjenaGK unpacks.
            Me.InvokeAsync(Me.onBeginRazmjenaGKDelegate, New Object() {Firma, DS, sMessage}, Me.onEndRazmjenaGKDelegate, Me.onRazmjenaGKCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same shape as RazmjenaGK but calls a different contract operation. The two share
        ''' no delegates or events.
        ''' </summary>
        Public Function RazmjenaSS(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.RazmjenaSS
            Return MyBase.Channel.RazmjenaSS(Firma, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' The value of sMessage goes out with the request. The replied value arrives through
        ''' EndRazmjenaSS.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginRazmjenaSS(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginRazmjenaSS
            Return MyBase.Channel.BeginRazmjenaSS(Firma, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginRazmjenaSS, fills sMessage and returns the Boolean.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndRazmjenaSS(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndRazmjenaSS
            Return MyBase.Channel.EndRazmjenaSS(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate with indexes 0 Firma, 1 DS, 2 sMessage, following RazmjenaSSAsync.
        ''' </summary>
        Private Function OnBeginRazmjenaSS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginRazmjenaSS(Firma, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, Boolean}. The placeholder Nothing is overwritten by the End call.
        ''' </summary>
        Private Function OnEndRazmjenaSS(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndRazmjenaSS(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises RazmjenaSSCompleted only if it has handlers.
        ''' </summary>
        Private Sub OnRazmjenaSSCompleted(ByVal state As Object)
            If (Not (Me.RazmjenaSSCompletedEvent) Is Nothing) Then
                ' If the End call threw, e.Error holds the exception and e.Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent RazmjenaSSCompleted(Me, New RazmjenaSSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub RazmjenaSSAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.RazmjenaSSAsync(Firma, DS, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub RazmjenaSSAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            ' The delegate fields are created once and reused for the life of the client.
            If (Me.onBeginRazmjenaSSDelegate Is Nothing) Then
                Me.onBeginRazmjenaSSDelegate = AddressOf Me.OnBeginRazmjenaSS
            End If
            If (Me.onEndRazmjenaSSDelegate Is Nothing) Then
                Me.onEndRazmjenaSSDelegate = AddressOf Me.OnEndRazmjenaSS
            End If
            If (Me.onRazmjenaSSCompletedDelegate Is Nothing) Then
                Me.onRazmjenaSSCompletedDelegate = AddressOf Me.OnRazmjenaSSCompleted
            End If
            ' Argument order must match the indexes used in OnBeginRazmjenaSS.
            Me.InvokeAsync(Me.onBeginRazmjenaSSDelegate, New Object() {Firma, DS, sMessage}, Me.onEndRazmjenaSSDelegate, Me.onRazmjenaSSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other exchange calls, this returns a String and takes an Integer by
        ''' reference. After the call, iRazmjenjeno holds the Integer the reply carries for it.
        ''' </summary>
        Public Function RazmjenaRM(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer) As String Implements LineWin.CloudGK.ICloudGK.RazmjenaRM
            Return MyBase.Channel.RazmjenaRM(FirmaID, XDS, iRazmjenjeno)
        End Function
        
        ''' <summary>
        ''' The value of iRazmjenjeno goes out with the request. The replied value comes back only
        ''' through EndRazmjenaRM.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginRazmjenaRM(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginRazmjenaRM
            Return MyBase.Channel.BeginRazmjenaRM(FirmaID, XDS, iRazmjenjeno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As in the other End methods, the by-reference value comes before the IAsyncResult. It
        ''' fills iRazmjenjeno and returns the String.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndRazmjenaRM(ByRef iRazmjenjeno As Integer, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndRazmjenaRM
            Return MyBase.Channel.EndRazmjenaRM(iRazmjenjeno, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate with indexes 0 FirmaID, 1 XDS, 2 iRazmjenjeno.
        ''' </summary>
        Private Function OnBeginRazmjenaRM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim XDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            ' The boxed Integer is unboxed into a local, so any value written back through ByRef
            ' during Begin stays inside this method.
            Dim iRazmjenjeno As Integer = CType(inValues(2),Integer)
            Return Me.BeginRazmjenaRM(FirmaID, XDS, iRazmjenjeno, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
