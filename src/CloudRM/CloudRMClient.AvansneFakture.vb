' Client-side calls to the CloudRM WCF service for advance invoices, invoices listed as reversal
' candidates, dependent costs on a calculation, invoice copying and new invoice numbers. Each call
' is forwarded to the channel that ClientBase holds. Most operations offer a blocking call and a
' Begin/End pair that go straight to MyBase.Channel, and several also offer an event-based
' ...Async form. Each ...Async method creates three handler delegates on first use, caches them in
' fields and passes them to ClientBase.InvokeAsync. InvokeAsync runs the OnBegin handler with the
' packed argument array, then the OnEnd handler, whose Object array becomes e.Results, then the
' OnCompleted handler, which raises the matching ...Completed event. The packing order in each
' ...Async call, the unpacking indexes in OnBegin and the result order built in OnEnd are linked
' only by array position, so they must change together.
Namespace CloudRM
Partial Public Class CloudRMClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
    Implements LineWin.CloudRM.ICloudRM
    
    ''' <summary>
    ''' Starts the invoice-number existence check without blocking. Each of the three delegate
    ''' fields is filled only on the first call and reused afterwards, so later calls allocate only
    ''' the argument array. The six values are packed in the order FirmaID, Skladiste,
    ''' idZagalavljaZbogModify, BrojDokumenta, Godina, VD, and that position is all the begin
    ''' handler has to tell them apart. userState is carried through to the completed event args so
    ''' overlapping calls can be told apart.
    ''' </summary>
    Public Overloads Sub DaLiFakturaSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal VD As Short, ByVal userState As Object)
        If (Me.onBeginDaLiFakturaSaOvimBrojemVecPostojiDelegate Is Nothing) Then
            Me.onBeginDaLiFakturaSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnBeginDaLiFakturaSaOvimBrojemVecPostoji
        End If
        If (Me.onEndDaLiFakturaSaOvimBrojemVecPostojiDelegate Is Nothing) Then
            Me.onEndDaLiFakturaSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnEndDaLiFakturaSaOvimBrojemVecPostoji
        End If
        If (Me.onDaLiFakturaSaOvimBrojemVecPostojiCompletedDelegate Is Nothing) Then
            Me.onDaLiFakturaSaOvimBrojemVecPostojiCompletedDelegate = AddressOf Me.OnDaLiFakturaSaOvimBrojemVecPostojiCompleted
        End If
        ' InvokeAsync returns at once. The result, or any error, reaches the caller only through
        ' the completed delegate.
        Me.InvokeAsync(Me.onBeginDaLiFakturaSaOvimBrojemVecPostojiDelegate, New Object() {FirmaID, Skladiste, idZagalavljaZbogModify, BrojDokumenta, Godina, VD}, Me.onEndDaLiFakturaSaOvimBrojemVecPostojiDelegate, Me.onDaLiFakturaSaOvimBrojemVecPostojiCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call: the calling thread waits on the channel until the service replies with the
    ''' Short, and a service fault or communication failure surfaces here as an exception.
    ''' </summary>
    Public Function PostojiLiAvansnaFaktura(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date) As Short Implements LineWin.CloudRM.ICloudRM.PostojiLiAvansnaFaktura
        Return MyBase.Channel.PostojiLiAvansnaFaktura(FirmaID, Skladiste, zaPartnera, NaDan)
    End Function
    
    ''' <summary>
    ''' EditorBrowsable Advanced hides this from default IntelliSense listings. It is still public
    ''' and must be paired with EndPostojiLiAvansnaFaktura on the same IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginPostojiLiAvansnaFaktura(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPostojiLiAvansnaFaktura
        Return MyBase.Channel.BeginPostojiLiAvansnaFaktura(FirmaID, Skladiste, zaPartnera, NaDan, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes the IAsyncResult returned by BeginPostojiLiAvansnaFaktura. It waits if the call has
    ''' not finished and rethrows any error the call produced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndPostojiLiAvansnaFaktura(ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudRM.ICloudRM.EndPostojiLiAvansnaFaktura
        Return MyBase.Channel.EndPostojiLiAvansnaFaktura(result)
    End Function
    
    ''' <summary>
    ''' Begin handler for InvokeAsync. It reads inValues by position: index 0 is FirmaID, 1 is
    ''' Skladiste, 2 is zaPartnera and 3 is NaDan, matching the array built in
    ''' PostojiLiAvansnaFakturaAsync. CType from Object is checked only at run time, so a reordered
    ''' array shows up as a cast exception or a wrong value, not a compile error.
    ''' </summary>
    Private Function OnBeginPostojiLiAvansnaFaktura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Skladiste As Short = CType(inValues(1),Short)
        Dim zaPartnera As String = CType(inValues(2),String)
        Dim NaDan As Date = CType(inValues(3),Date)
        Return Me.BeginPostojiLiAvansnaFaktura(FirmaID, Skladiste, zaPartnera, NaDan, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the single Short result in a one-element array, so e.Results(0) holds it when the
    ''' completed handler runs.
    ''' </summary>
    Private Function OnEndPostojiLiAvansnaFaktura(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As Short = Me.EndPostojiLiAvansnaFaktura(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completed handler. ClientBase passes it an InvokeAsyncCompletedEventArgs boxed as Object.
    ''' </summary>
    Private Sub OnPostojiLiAvansnaFakturaCompleted(ByVal state As Object)
        ' PostojiLiAvansnaFakturaCompletedEvent is the event's backing field. When nobody has
        ' subscribed, the method returns without casting state or allocating event args.
        If (Not (Me.PostojiLiAvansnaFakturaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            ' Error and Cancelled are passed through, so a failed call still raises the event.
            ' Subscribers should check Error before reading the result.
            RaiseEvent PostojiLiAvansnaFakturaCompleted(Me, New PostojiLiAvansnaFakturaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState: it passes Nothing, so subscribers receive no state that would
    ''' distinguish this call from others.
    ''' </summary>
    Public Sub PostojiLiAvansnaFakturaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date)
        Me.PostojiLiAvansnaFakturaAsync(FirmaID, Skladiste, zaPartnera, NaDan, Nothing)
    End Sub
    
    ''' <summary>
    ''' Uses the same lazy caching of the three delegates as the other ...Async methods. The
    ''' four-element array below fixes what OnBeginPostojiLiAvansnaFaktura reads at indexes 0 to 3.
    ''' </summary>
    Public Sub PostojiLiAvansnaFakturaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal userState As Object)
        If (Me.onBeginPostojiLiAvansnaFakturaDelegate Is Nothing) Then
            Me.onBeginPostojiLiAvansnaFakturaDelegate = AddressOf Me.OnBeginPostojiLiAvansnaFaktura
        End If
        If (Me.onEndPostojiLiAvansnaFakturaDelegate Is Nothing) Then
            Me.onEndPostojiLiAvansnaFakturaDelegate = AddressOf Me.OnEndPostojiLiAvansnaFaktura
        End If
        If (Me.onPostojiLiAvansnaFakturaCompletedDelegate Is Nothing) Then
            Me.onPostojiLiAvansnaFakturaCompletedDelegate = AddressOf Me.OnPostojiLiAvansnaFakturaCompleted
        End If
        Me.InvokeAsync(Me.onBeginPostojiLiAvansnaFakturaDelegate, New Object() {FirmaID, Skladiste, zaPartnera, NaDan}, Me.onEndPostojiLiAvansnaFakturaDelegate, Me.onPostojiLiAvansnaFakturaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call with no return value: normal completion or an exception is the only sign of
    ''' the outcome.
    ''' </summary>
    Public Sub OznaciAvansnuFakturuStorniranom(ByVal FirmaID As String, ByVal AvansnaID As Integer, ByVal NovaStornoID As Integer) Implements LineWin.CloudRM.ICloudRM.OznaciAvansnuFakturuStorniranom
        MyBase.Channel.OznaciAvansnuFakturuStorniranom(FirmaID, AvansnaID, NovaStornoID)
    End Sub
    
    ''' <summary>
    ''' Hidden from default IntelliSense like the other Begin methods. It must be finished with
    ''' EndOznaciAvansnuFakturuStorniranom.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginOznaciAvansnuFakturuStorniranom(ByVal FirmaID As String, ByVal AvansnaID As Integer, ByVal NovaStornoID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginOznaciAvansnuFakturuStorniranom
        Return MyBase.Channel.BeginOznaciAvansnuFakturuStorniranom(FirmaID, AvansnaID, NovaStornoID, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Sub EndOznaciAvansnuFakturuStorniranom(ByVal result As System.IAsyncResult) Implements LineWin.CloudRM.ICloudRM.EndOznaciAvansnuFakturuStorniranom
        MyBase.Channel.EndOznaciAvansnuFakturuStorniranom(result)
    End Sub
    
    ''' <summary>
    ''' Index 0 is FirmaID, 1 is AvansnaID and 2 is NovaStornoID. Both IDs are Integer, so swapping
    ''' them in the ...Async array would pass every cast and send the two IDs reversed.
    ''' </summary>
    Private Function OnBeginOznaciAvansnuFakturuStorniranom(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim AvansnaID As Integer = CType(inValues(1),Integer)
        Dim NovaStornoID As Integer = CType(inValues(2),Integer)
        Return Me.BeginOznaciAvansnuFakturuStorniranom(FirmaID, AvansnaID, NovaStornoID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The operation has no result, so the handler calls End only to complete the call and surface
    ''' errors, and returns Nothing because there is nothing to put in e.Results.
    ''' </summary>
    Private Function OnEndOznaciAvansnuFakturuStorniranom(ByVal result As System.IAsyncResult) As Object()
        Me.EndOznaciAvansnuFakturuStorniranom(result)
        Return Nothing
    End Function
    
    Private Sub OnOznaciAvansnuFakturuStorniranomCompleted(ByVal state As Object)
        If (Not (Me.OznaciAvansnuFakturuStorniranomCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            ' Plain AsyncCompletedEventArgs is enough because no result is carried; subscribers
            ' get only Error, Cancelled and UserState.
            RaiseEvent OznaciAvansnuFakturuStorniranomCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing as the state.
    ''' </summary>
    Public Sub OznaciAvansnuFakturuStorniranomAsync(ByVal FirmaID As String, ByVal AvansnaID As Integer, ByVal NovaStornoID As Integer)
        Me.OznaciAvansnuFakturuStorniranomAsync(FirmaID, AvansnaID, NovaStornoID, Nothing)
    End Sub
    
    ''' <summary>
    ''' The array order FirmaID, AvansnaID, NovaStornoID below must match the indexes read in
    ''' OnBeginOznaciAvansnuFakturuStorniranom.
    ''' </summary>
    Public Sub OznaciAvansnuFakturuStorniranomAsync(ByVal FirmaID As String, ByVal AvansnaID As Integer, ByVal NovaStornoID As Integer, ByVal userState As Object)
        If (Me.onBeginOznaciAvansnuFakturuStorniranomDelegate Is Nothing) Then
            Me.onBeginOznaciAvansnuFakturuStorniranomDelegate = AddressOf Me.OnBeginOznaciAvansnuFakturuStorniranom
        End If
        If (Me.onEndOznaciAvansnuFakturuStorniranomDelegate Is Nothing) Then
            Me.onEndOznaciAvansnuFakturuStorniranomDelegate = AddressOf Me.OnEndOznaciAvansnuFakturuStorniranom
        End If
        If (Me.onOznaciAvansnuFakturuStorniranomCompletedDelegate Is Nothing) Then
            Me.onOznaciAvansnuFakturuStorniranomCompletedDelegate = AddressOf Me.OnOznaciAvansnuFakturuStorniranomCompleted
        End If
        Me.InvokeAsync(Me.onBeginOznaciAvansnuFakturuStorniranomDelegate, New Object() {FirmaID, AvansnaID, NovaStornoID}, Me.onEndOznaciAvansnuFakturuStorniranomDelegate, Me.onOznaciAvansnuFakturuStorniranomCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call that returns the service's DataSet for the given company, warehouse, partner
    ''' and day.
    ''' </summary>
    Public Function ListaAvansnihFakturaZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.ListaAvansnihFakturaZaPartnera
        Return MyBase.Channel.ListaAvansnihFakturaZaPartnera(FirmaID, Skladiste, zaPartnera, NaDan)
    End Function
    
    ''' <summary>
    ''' Start of the asynchronous form of the partner advance-invoice list; finish it with
    ''' EndListaAvansnihFakturaZaPartnera.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginListaAvansnihFakturaZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginListaAvansnihFakturaZaPartnera
        Return MyBase.Channel.BeginListaAvansnihFakturaZaPartnera(FirmaID, Skladiste, zaPartnera, NaDan, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndListaAvansnihFakturaZaPartnera(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndListaAvansnihFakturaZaPartnera
        Return MyBase.Channel.EndListaAvansnihFakturaZaPartnera(result)
    End Function
    
    ''' <summary>
    ''' Same four-position layout as the other partner queries: FirmaID, Skladiste, zaPartnera,
    ''' NaDan at indexes 0 to 3.
    ''' </summary>
    Private Function OnBeginListaAvansnihFakturaZaPartnera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Skladiste As Short = CType(inValues(1),Short)
        Dim zaPartnera As String = CType(inValues(2),String)
        Dim NaDan As Date = CType(inValues(3),Date)
        Return Me.BeginListaAvansnihFakturaZaPartnera(FirmaID, Skladiste, zaPartnera, NaDan, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Puts the DataSet at e.Results(0) for the completed event args.
    ''' </summary>
    Private Function OnEndListaAvansnihFakturaZaPartnera(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndListaAvansnihFakturaZaPartnera(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnListaAvansnihFakturaZaPartneraCompleted(ByVal state As Object)
        ' Skips all work when no handler is attached to ListaAvansnihFakturaZaPartneraCompleted.
        If (Not (Me.ListaAvansnihFakturaZaPartneraCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent ListaAvansnihFakturaZaPartneraCompleted(Me, New ListaAvansnihFakturaZaPartneraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing as the state.
    ''' </summary>
    Public Sub ListaAvansnihFakturaZaPartneraAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date)
        Me.ListaAvansnihFakturaZaPartneraAsync(FirmaID, Skladiste, zaPartnera, NaDan, Nothing)
    End Sub
    
    ''' <summary>
    ''' Caches the three delegates on first use and packs the four arguments in the order the begin
    ''' handler unpacks them.
    ''' </summary>
    Public Sub ListaAvansnihFakturaZaPartneraAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal userState As Object)
        If (Me.onBeginListaAvansnihFakturaZaPartneraDelegate Is Nothing) Then
            Me.onBeginListaAvansnihFakturaZaPartneraDelegate = AddressOf Me.OnBeginListaAvansnihFakturaZaPartnera
        End If
        If (Me.onEndListaAvansnihFakturaZaPartneraDelegate Is Nothing) Then
            Me.onEndListaAvansnihFakturaZaPartneraDelegate = AddressOf Me.OnEndListaAvansnihFakturaZaPartnera
        End If
        If (Me.onListaAvansnihFakturaZaPartneraCompletedDelegate Is Nothing) Then
            Me.onListaAvansnihFakturaZaPartneraCompletedDelegate = AddressOf Me.OnListaAvansnihFakturaZaPartneraCompleted
        End If
        Me.InvokeAsync(Me.onBeginListaAvansnihFakturaZaPartneraDelegate, New Object() {FirmaID, Skladiste, zaPartnera, NaDan}, Me.onEndListaAvansnihFakturaZaPartneraDelegate, Me.onListaAvansnihFakturaZaPartneraCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call that returns, as a DataSet, the list of invoices issued to the partner up to
    ''' the given day that the service offers for reversal.
    ''' </summary>
    Public Function ListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.ListaIzdatihFakturaZaMoguciStornoZaPartnera
        Return MyBase.Channel.ListaIzdatihFakturaZaMoguciStornoZaPartnera(FirmaID, Skladiste, zaPartnera, NaDan)
    End Function
    
    ''' <summary>
    ''' Asynchronous start, hidden from default IntelliSense; pair it with
    ''' EndListaIzdatihFakturaZaMoguciStornoZaPartnera.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginListaIzdatihFakturaZaMoguciStornoZaPartnera
        Return MyBase.Channel.BeginListaIzdatihFakturaZaMoguciStornoZaPartnera(FirmaID, Skladiste, zaPartnera, NaDan, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndListaIzdatihFakturaZaMoguciStornoZaPartnera
        Return MyBase.Channel.EndListaIzdatihFakturaZaMoguciStornoZaPartnera(result)
    End Function
    
    ''' <summary>
    ''' Reads FirmaID, Skladiste, zaPartnera and NaDan from indexes 0 to 3, the order built in
    ''' ListaIzdatihFakturaZaMoguciStornoZaPartneraAsync.
    ''' </summary>
    Private Function OnBeginListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Skladiste As Short = CType(inValues(1),Short)
        Dim zaPartnera As String = CType(inValues(2),String)
        Dim NaDan As Date = CType(inValues(3),Date)
        Return Me.BeginListaIzdatihFakturaZaMoguciStornoZaPartnera(FirmaID, Skladiste, zaPartnera, NaDan, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The returned DataSet becomes e.Results(0).
    ''' </summary>
    Private Function OnEndListaIzdatihFakturaZaMoguciStornoZaPartnera(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndListaIzdatihFakturaZaMoguciStornoZaPartnera(result)
        Return New Object() {retVal}
    End Function
    
    Private Sub OnListaIzdatihFakturaZaMoguciStornoZaPartneraCompleted(ByVal state As Object)
        ' Raises the event only when a handler is attached, wrapping Results, Error, Cancelled and
        ' UserState from ClientBase.
        If (Not (Me.ListaIzdatihFakturaZaMoguciStornoZaPartneraCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent ListaIzdatihFakturaZaMoguciStornoZaPartneraCompleted(Me, New ListaIzdatihFakturaZaMoguciStornoZaPartneraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing as the state.
    ''' </summary>
    Public Sub ListaIzdatihFakturaZaMoguciStornoZaPartneraAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date)
        Me.ListaIzdatihFakturaZaMoguciStornoZaPartneraAsync(FirmaID, Skladiste, zaPartnera, NaDan, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are created once per client instance and reused by every later call to this
    ''' method.
    ''' </summary>
    Public Sub ListaIzdatihFakturaZaMoguciStornoZaPartneraAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaPartnera As String, ByVal NaDan As Date, ByVal userState As Object)
        If (Me.onBeginListaIzdatihFakturaZaMoguciStornoZaPartneraDelegate Is Nothing) Then
            Me.onBeginListaIzdatihFakturaZaMoguciStornoZaPartneraDelegate = AddressOf Me.OnBeginListaIzdatihFakturaZaMoguciStornoZaPartnera
        End If
        If (Me.onEndListaIzdatihFakturaZaMoguciStornoZaPartneraDelegate Is Nothing) Then
            Me.onEndListaIzdatihFakturaZaMoguciStornoZaPartneraDelegate = AddressOf Me.OnEndListaIzdatihFakturaZaMoguciStornoZaPartnera
        End If
        If (Me.onListaIzdatihFakturaZaMoguciStornoZaPartneraCompletedDelegate Is Nothing) Then
            Me.onListaIzdatihFakturaZaMoguciStornoZaPartneraCompletedDelegate = AddressOf Me.OnListaIzdatihFakturaZaMoguciStornoZaPartneraCompleted
        End If
        Me.InvokeAsync(Me.onBeginListaIzdatihFakturaZaMoguciStornoZaPartneraDelegate, New Object() {FirmaID, Skladiste, zaPartnera, NaDan}, Me.onEndListaIzdatihFakturaZaMoguciStornoZaPartneraDelegate, Me.onListaIzdatihFakturaZaMoguciStornoZaPartneraCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Message-contract form, and the member that satisfies the interface. The request object
    ''' carries FirmaID and ZagID, and the RobnoResponse carries both sMessage and retDS. The
    ''' overloads below build the request and split the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function Artikal_ZavisniTroskoviNaKalkulaciji(ByVal request As RobnoStavkeRequest) As RobnoResponse Implements LineWin.CloudRM.ICloudRM.Artikal_ZavisniTroskoviNaKalkulaciji
        Return MyBase.Channel.Artikal_ZavisniTroskoviNaKalkulaciji(request)
    End Function
    
    ''' <summary>
    ''' Unwrapped form: builds a RobnoStavkeRequest, calls through the ICloudRM cast so the
    ''' message-contract implementation above runs, then returns retDS and copies sMessage to the
    ''' caller. sMessage is marked Out and only assigned, so any value the caller passes in is
    ''' overwritten.
    ''' </summary>
    Public Function Artikal_ZavisniTroskoviNaKalkulaciji(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
        Dim inValue As RobnoStavkeRequest = New RobnoStavkeRequest()
        inValue.FirmaID = FirmaID
        inValue.ZagID = ZagID
        Dim retVal As RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).Artikal_ZavisniTroskoviNaKalkulaciji(inValue)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginArtikal_ZavisniTroskoviNaKalkulaciji(ByVal request As RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginArtikal_ZavisniTroskoviNaKalkulaciji
        Return MyBase.Channel.BeginArtikal_ZavisniTroskoviNaKalkulaciji(request, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the blocking unwrapped form and starts the call through the
    ''' interface. The IAsyncResult can be finished with either End overload.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginArtikal_ZavisniTroskoviNaKalkulaciji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As RobnoStavkeRequest = New RobnoStavkeRequest()
        inValue.FirmaID = FirmaID
        inValue.ZagID = ZagID
        Return CType(Me,LineWin.CloudRM.ICloudRM).BeginArtikal_ZavisniTroskoviNaKalkulaciji(inValue, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the whole RobnoResponse; the overload below extracts its two parts.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndArtikal_ZavisniTroskoviNaKalkulaciji(ByVal result As System.IAsyncResult) As RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndArtikal_ZavisniTroskoviNaKalkulaciji
        Return MyBase.Channel.EndArtikal_ZavisniTroskoviNaKalkulaciji(result)
    End Function
    
    ''' <summary>
    ''' Completes the call through the interface End, then copies sMessage to the caller and returns
    ''' retDS as the DataTable.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndArtikal_ZavisniTroskoviNaKalkulaciji(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
        Dim retVal As RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndArtikal_ZavisniTroskoviNaKalkulaciji(result)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function
    
    ''' <summary>
    ''' Only two positions are used: FirmaID at index 0 and ZagID at index 1. It calls the unwrapped
    ''' Begin overload, which builds the request object.
    ''' </summary>
    Private Function OnBeginArtikal_ZavisniTroskoviNaKalkulaciji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim ZagID As Integer = CType(inValues(1),Integer)
        Return Me.BeginArtikal_ZavisniTroskoviNaKalkulaciji(FirmaID, ZagID, callback, asyncState)
    End Function
    
    Private Function OnEndArtikal_ZavisniTroskoviNaKalkulaciji(ByVal result As System.IAsyncResult) As Object()
        ' sMessage starts as ClientBase's default value for String, which is Nothing, and is
        ' filled by the ByRef End call below.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataTable = Me.EndArtikal_ZavisniTroskoviNaKalkulaciji(result, sMessage)
        ' The order puts the message at e.Results(0) and the DataTable at e.Results(1). Reordering
        ' it changes what the completed event args receive.
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnArtikal_ZavisniTroskoviNaKalkulacijiCompleted(ByVal state As Object)
        ' Returns at once when Artikal_ZavisniTroskoviNaKalkulacijiCompleted has no subscribers.
        If (Not (Me.Artikal_ZavisniTroskoviNaKalkulacijiCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent Artikal_ZavisniTroskoviNaKalkulacijiCompleted(Me, New Artikal_ZavisniTroskoviNaKalkulacijiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Overload without userState; it forwards Nothing as the state.
    ''' </summary>
    Public Sub Artikal_ZavisniTroskoviNaKalkulacijiAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
        Me.Artikal_ZavisniTroskoviNaKalkulacijiAsync(FirmaID, ZagID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Packs only FirmaID and ZagID; the request object is built later, inside the begin handler's
    ''' call chain.
    ''' </summary>
    Public Sub Artikal_ZavisniTroskoviNaKalkulacijiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
        If (Me.onBeginArtikal_ZavisniTroskoviNaKalkulacijiDelegate Is Nothing) Then
            Me.onBeginArtikal_ZavisniTroskoviNaKalkulacijiDelegate = AddressOf Me.OnBeginArtikal_ZavisniTroskoviNaKalkulaciji
        End If
        If (Me.onEndArtikal_ZavisniTroskoviNaKalkulacijiDelegate Is Nothing) Then
            Me.onEndArtikal_ZavisniTroskoviNaKalkulacijiDelegate = AddressOf Me.OnEndArtikal_ZavisniTroskoviNaKalkulaciji
        End If
        If (Me.onArtikal_ZavisniTroskoviNaKalkulacijiCompletedDelegate Is Nothing) Then
            Me.onArtikal_ZavisniTroskoviNaKalkulacijiCompletedDelegate = AddressOf Me.OnArtikal_ZavisniTroskoviNaKalkulacijiCompleted
        End If
        Me.InvokeAsync(Me.onBeginArtikal_ZavisniTroskoviNaKalkulacijiDelegate, New Object() {FirmaID, ZagID}, Me.onEndArtikal_ZavisniTroskoviNaKalkulacijiDelegate, Me.onArtikal_ZavisniTroskoviNaKalkulacijiCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' sMessage is ByRef and forwarded to the channel, so the caller's value is sent and the
    ''' caller's variable can hold the service's message when the call returns. The Integer result
    ''' is whatever the service returns for copying FazID with Koef.
    ''' </summary>
    Public Function Fakture_Copy(ByVal Firma As String, ByVal FazID As Integer, ByVal Koef As Integer, ByRef sMessage As String) As Integer Implements LineWin.CloudRM.ICloudRM.Fakture_Copy
        Return MyBase.Channel.Fakture_Copy(Firma, FazID, Koef, sMessage)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginFakture_Copy(ByVal Firma As String, ByVal FazID As Integer, ByVal Koef As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_Copy
        Return MyBase.Channel.BeginFakture_Copy(Firma, FazID, Koef, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndFakture_Copy(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM.ICloudRM.EndFakture_Copy
        Return MyBase.Channel.EndFakture_Copy(sMessage, result)
    End Function
    
    ''' <summary>
    ''' inValues(3) is the outgoing message that Fakture_CopyAsync packed after Firma, FazID and
    ''' Koef.
    ''' </summary>
    Private Function OnBeginFakture_Copy(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0),String)
        Dim FazID As Integer = CType(inValues(1),Integer)
        Dim Koef As Integer = CType(inValues(2),Integer)
        Dim sMessage As String = CType(inValues(3),String)
        Return Me.BeginFakture_Copy(Firma, FazID, Koef, sMessage, callback, asyncState)
    End Function
    
    Private Function OnEndFakture_Copy(ByVal result As System.IAsyncResult) As Object()
        ' Initialised to the String default, then overwritten by EndFakture_Copy through its ByRef
        ' parameter.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As Integer = Me.EndFakture_Copy(sMessage, result)
        ' The message goes to e.Results(0) and the Integer result to e.Results(1), the same layout
        ' as the dependent-costs call.
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnFakture_CopyCompleted(ByVal state As Object)
        ' Builds Fakture_CopyCompletedEventArgs only when a handler is attached.
        If (Not (Me.Fakture_CopyCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent Fakture_CopyCompleted(Me, New Fakture_CopyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here sMessage is ByVal: its value is sent, but the reply's message reaches the caller only
    ''' through the completed event args, never through the caller's variable.
    ''' </summary>
    Public Sub Fakture_CopyAsync(ByVal Firma As String, ByVal FazID As Integer, ByVal Koef As Integer, ByVal sMessage As String)
        Me.Fakture_CopyAsync(Firma, FazID, Koef, sMessage, Nothing)
    End Sub
    
    ''' <summary>
    ''' The four-element array order Firma, FazID, Koef, sMessage must match the indexes read in
    ''' OnBeginFakture_Copy.
    ''' </summary>
    Public Sub Fakture_CopyAsync(ByVal Firma As String, ByVal FazID As Integer, ByVal Koef As Integer, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginFakture_CopyDelegate Is Nothing) Then
            Me.onBeginFakture_CopyDelegate = AddressOf Me.OnBeginFakture_Copy
        End If
        If (Me.onEndFakture_CopyDelegate Is Nothing) Then
            Me.onEndFakture_CopyDelegate = AddressOf Me.OnEndFakture_Copy
        End If
        If (Me.onFakture_CopyCompletedDelegate Is Nothing) Then
            Me.onFakture_CopyCompletedDelegate = AddressOf Me.OnFakture_CopyCompleted
        End If
        Me.InvokeAsync(Me.onBeginFakture_CopyDelegate, New Object() {Firma, FazID, Koef, sMessage}, Me.onEndFakture_CopyDelegate, Me.onFakture_CopyCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking request for a new invoice number, returned as a String. Firma, skladiste,
    ''' godinaDokumenta, vrstaDokumenta, isFU and RRPrefix are passed to the channel unchanged.
    ''' </summary>
    Public Function DajMiNoviBrojFakture(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal vrstaDokumenta As Short, ByVal isFU As Boolean, ByVal RRPrefix As String) As String Implements LineWin.CloudRM.ICloudRM.DajMiNoviBrojFakture
        Return MyBase.Channel.DajMiNoviBrojFakture(Firma, skladiste, godinaDokumenta, vrstaDokumenta, isFU, RRPrefix)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of the invoice-number request; it must be completed with
    ''' EndDajMiNoviBrojFakture on the same IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDajMiNoviBrojFakture(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal vrstaDokumenta As Short, ByVal isFU As Boolean, ByVal RRPrefix As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDajMiNoviBrojFakture
        Return MyBase.Channel.BeginDajMiNoviBrojFakture(Firma, skladiste, godinaDokumenta, vrstaDokumenta, isFU, RRPrefix, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the number from the reply, or rethrows the error from the call started by
    ''' BeginDajMiNoviBrojFakture.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDajMiNoviBrojFakture(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndDajMiNoviBrojFakture
        Return MyBase.Channel.EndDajMiNoviBrojFakture(result)
    End Function
    
End Class
End Namespace
