' Exposes operations of the ICloudGK service contract as a WCF client proxy, with up to three
' calling styles per operation: a blocking method, a Begin/End pair in the IAsyncResult pattern,
' and an event-based XxxAsync method. The blocking and Begin/End members forward straight to the
' Channel that ClientBase provides. The event-based path boxes the arguments into an object array
' and hands ClientBase.InvokeAsync three private callbacks. OnBeginXxx unpacks the array by index
' and starts the Begin call, OnEndXxx finishes it and boxes the return values, and OnXxxCompleted
' raises the XxxCompleted event. Packing order in XxxAsync and unpacking order in OnBeginXxx must
' stay identical, and the three delegates are cached in instance fields on first use.
Namespace CloudGK
Partial Public Class CloudGKClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
    Implements LineWin.CloudGK.ICloudGK
    
    ''' <summary>
    ''' Begin callback handed to InvokeAsync: it receives the array built by
    ''' GKNalozi_ImportXLSXAsync, with FirmaID at index 0 and the DataSet at index 1, and starts the
    ''' APM call with ClientBase's own callback and state so the framework can later run
    ''' OnEndGKNalozi_ImportXLSX.
    ''' </summary>
    Private Function OnBeginGKNalozi_ImportXLSX(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' CType on a boxed String only unboxes; a Nothing element stays Nothing and is sent that
        ' way.
        Dim FirmaID As String = CType(inValues(0),String)
        Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
        Return Me.BeginGKNalozi_ImportXLSX(FirmaID, DS, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End callback: completes the call and wraps the single String reply in a one-element array,
    ''' which becomes e.Results in OnGKNalozi_ImportXLSXCompleted.
    ''' </summary>
    Private Function OnEndGKNalozi_ImportXLSX(ByVal result As System.IAsyncResult) As Object()
        ' If the operation failed, this End call rethrows, and InvokeAsync hands the exception to
        ' the completion callback as e.Error instead of results.
        Dim retVal As String = Me.EndGKNalozi_ImportXLSX(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Completion callback that InvokeAsync posts back through the synchronization context captured
    ''' when the Async method was called, so on a UI client the handlers run on the UI thread.
    ''' </summary>
    Private Sub OnGKNalozi_ImportXLSXCompleted(ByVal state As Object)
        ' GKNalozi_ImportXLSXCompletedEvent is the hidden delegate field Visual Basic generates
        ' for the event; testing it skips building event arguments when no handler is attached.
        If (Not (Me.GKNalozi_ImportXLSXCompletedEvent) Is Nothing) Then
            ' state is the InvokeAsyncCompletedEventArgs that ClientBase built from
            ' OnEndGKNalozi_ImportXLSX's array or from the failure; the cast only fails if some
            ' other object is passed here.
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the
            ' operation-specific argument type, so handlers see the caller's userState and the
            ' string reply at position 0.
            RaiseEvent GKNalozi_ImportXLSXCompleted(Me, New GKNalozi_ImportXLSXCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    '''Unos kompletnog naloga Transakcija... Unos GLAVA zapisa sa svojim SvalistemISTEMA  'SERVICE!!!! GKTRAV nalogu dodje broj.
    ''' </summary>
    Public Overloads Sub GKNalozi_ImportXLSXAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
        ' Convenience overload: passes Nothing as userState, so handlers cannot tell overlapping
        ' calls made through it apart by their state.
        Me.GKNalozi_ImportXLSXAsync(FirmaID, DS, Nothing)
    End Sub
    
    Public Overloads Sub GKNalozi_ImportXLSXAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
        ' The three delegates are created on first use and kept in instance fields, so later calls
        ' on the same client reuse them instead of allocating new ones.
        If (Me.onBeginGKNalozi_ImportXLSXDelegate Is Nothing) Then
            Me.onBeginGKNalozi_ImportXLSXDelegate = AddressOf Me.OnBeginGKNalozi_ImportXLSX
        End If
        If (Me.onEndGKNalozi_ImportXLSXDelegate Is Nothing) Then
            Me.onEndGKNalozi_ImportXLSXDelegate = AddressOf Me.OnEndGKNalozi_ImportXLSX
        End If
        If (Me.onGKNalozi_ImportXLSXCompletedDelegate Is Nothing) Then
            Me.onGKNalozi_ImportXLSXCompletedDelegate = AddressOf Me.OnGKNalozi_ImportXLSXCompleted
        End If
        ' Argument order here fixes the indices OnBeginGKNalozi_ImportXLSX reads, FirmaID at 0 and
        ' DS at 1. The method returns as soon as the call is started; the reply arrives only
        ' through the GKNalozi_ImportXLSXCompleted event.
        MyBase.InvokeAsync(Me.onBeginGKNalozi_ImportXLSXDelegate, New Object() {FirmaID, DS}, Me.onEndGKNalozi_ImportXLSXDelegate, Me.onGKNalozi_ImportXLSXCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call: forwards through the channel ClientBase opens on first use and waits for the
    ''' reply; communication and fault exceptions surface directly to the caller here rather than in
    ''' an event.
    ''' </summary>
    Public Function DaLiJeVecKnjizenDokument(ByVal FirmaID As String, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short) As String Implements LineWin.CloudGK.ICloudGK.DaLiJeVecKnjizenDokument
        Return MyBase.Channel.DaLiJeVecKnjizenDokument(FirmaID, brojFakture, Dobavljac, godinaDokumenta)
    End Function
    
    ''' <summary>
    ''' Hidden from default IntelliSense by the Advanced attribute; starts the call and returns at
    ''' once, and the IAsyncResult must later be passed to EndDaLiJeVecKnjizenDokument to get the
    ''' string or the error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginDaLiJeVecKnjizenDokument(ByVal FirmaID As String, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginDaLiJeVecKnjizenDokument
        Return MyBase.Channel.BeginDaLiJeVecKnjizenDokument(FirmaID, brojFakture, Dobavljac, godinaDokumenta, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must receive the IAsyncResult from the matching Begin call; blocks if the call has not
    ''' finished and rethrows any failure of the operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndDaLiJeVecKnjizenDokument(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndDaLiJeVecKnjizenDokument
        Return MyBase.Channel.EndDaLiJeVecKnjizenDokument(result)
    End Function
    
    ''' <summary>
    ''' Unpacks the four values in the order DaLiJeVecKnjizenDokumentAsync boxed them: FirmaID,
    ''' brojFakture, Dobavljac, godinaDokumenta at indices 0 to 3.
    ''' </summary>
    Private Function OnBeginDaLiJeVecKnjizenDokument(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim brojFakture As String = CType(inValues(1),String)
        Dim Dobavljac As String = CType(inValues(2),String)
        ' The year travels boxed as a Short, so this unboxes without widening; if the packing
        ' order changed, this index would hold a string and the conversion would either parse it
        ' or throw.
        Dim godinaDokumenta As Short = CType(inValues(3),Short)
        Return Me.BeginDaLiJeVecKnjizenDokument(FirmaID, brojFakture, Dobavljac, godinaDokumenta, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the single String reply; this array becomes e.Results in the completion callback.
    ''' </summary>
    Private Function OnEndDaLiJeVecKnjizenDokument(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndDaLiJeVecKnjizenDokument(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises DaLiJeVecKnjizenDokumentCompleted only when a handler is attached, following the same
    ''' path as the import completion above.
    ''' </summary>
    Private Sub OnDaLiJeVecKnjizenDokumentCompleted(ByVal state As Object)
        If (Not (Me.DaLiJeVecKnjizenDokumentCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent DaLiJeVecKnjizenDokumentCompleted(Me, New DaLiJeVecKnjizenDokumentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    '''Provjera DA LI je Faktura KNJIZENA. Jer, ima slucajeva kada se KNJiZI istovremeno sa vise terminala... 
    ''' </summary>
    Public Overloads Sub DaLiJeVecKnjizenDokumentAsync(ByVal FirmaID As String, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short)
        ' Forwards with a Nothing userState.
        Me.DaLiJeVecKnjizenDokumentAsync(FirmaID, brojFakture, Dobavljac, godinaDokumenta, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each call starts an independent request; a distinct userState per call is how a handler
    ''' matches concurrent replies to the request that produced them.
    ''' </summary>
    Public Overloads Sub DaLiJeVecKnjizenDokumentAsync(ByVal FirmaID As String, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal userState As Object)
        If (Me.onBeginDaLiJeVecKnjizenDokumentDelegate Is Nothing) Then
            Me.onBeginDaLiJeVecKnjizenDokumentDelegate = AddressOf Me.OnBeginDaLiJeVecKnjizenDokument
        End If
        If (Me.onEndDaLiJeVecKnjizenDokumentDelegate Is Nothing) Then
            Me.onEndDaLiJeVecKnjizenDokumentDelegate = AddressOf Me.OnEndDaLiJeVecKnjizenDokument
        End If
        If (Me.onDaLiJeVecKnjizenDokumentCompletedDelegate Is Nothing) Then
            Me.onDaLiJeVecKnjizenDokumentCompletedDelegate = AddressOf Me.OnDaLiJeVecKnjizenDokumentCompleted
        End If
        ' Boxing order sets the indices 0 to 3 that OnBeginDaLiJeVecKnjizenDokument reads;
        ' godinaDokumenta stays boxed as a Short, which the unpacking relies on.
        MyBase.InvokeAsync(Me.onBeginDaLiJeVecKnjizenDokumentDelegate, New Object() {FirmaID, brojFakture, Dobavljac, godinaDokumenta}, Me.onEndDaLiJeVecKnjizenDokumentDelegate, Me.onDaLiJeVecKnjizenDokumentCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking forward of all seven arguments; the DataSet goes out ByVal, so only the returned
    ''' string comes back to the caller.
    ''' </summary>
    Public Function GKRasporedTroskova(ByVal FirmaID As String, ByVal ID As Integer, ByVal Iznos As Decimal, ByVal DP As String, ByVal OBRJED As String, ByVal isStorno As Boolean, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudGK.ICloudGK.GKRasporedTroskova
        Return MyBase.Channel.GKRasporedTroskova(FirmaID, ID, Iznos, DP, OBRJED, isStorno, DS)
    End Function
    
    ''' <summary>
    ''' Starts the seven-argument call without blocking; pair it with EndGKRasporedTroskova.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGKRasporedTroskova(ByVal FirmaID As String, ByVal ID As Integer, ByVal Iznos As Decimal, ByVal DP As String, ByVal OBRJED As String, ByVal isStorno As Boolean, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKRasporedTroskova
        Return MyBase.Channel.BeginGKRasporedTroskova(FirmaID, ID, Iznos, DP, OBRJED, isStorno, DS, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the string reply, or rethrows the operation's error, for an IAsyncResult from
    ''' BeginGKRasporedTroskova.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGKRasporedTroskova(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKRasporedTroskova
        Return MyBase.Channel.EndGKRasporedTroskova(result)
    End Function
    
    ''' <summary>
    ''' Reverses the packing in GKRasporedTroskovaAsync: FirmaID at 0, ID at 1, Iznos at 2, DP at 3,
    ''' OBRJED at 4, isStorno at 5, DS at 6. Adding a parameter means changing both places with the
    ''' same index.
    ''' </summary>
    Private Function OnBeginGKRasporedTroskova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim ID As Integer = CType(inValues(1),Integer)
        ' Iznos is boxed as a Decimal, so it unboxes exactly and no rounding happens on the way to
        ' the Begin call; for example 1234.565D arrives as 1234.565D.
        Dim Iznos As Decimal = CType(inValues(2),Decimal)
        Dim DP As String = CType(inValues(3),String)
        Dim OBRJED As String = CType(inValues(4),String)
        ' isStorno travels as a boxed Boolean and is passed through unchanged.
        Dim isStorno As Boolean = CType(inValues(5),Boolean)
        Dim DS As System.Data.DataSet = CType(inValues(6),System.Data.DataSet)
        Return Me.BeginGKRasporedTroskova(FirmaID, ID, Iznos, DP, OBRJED, isStorno, DS, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the string reply for e.Results; an exception thrown by the End call is captured by
    ''' InvokeAsync and reaches the handler as e.Error.
    ''' </summary>
    Private Function OnEndGKRasporedTroskova(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGKRasporedTroskova(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GKRasporedTroskovaCompleted only if a handler is attached.
    ''' </summary>
    Private Sub OnGKRasporedTroskovaCompleted(ByVal state As Object)
        If (Not (Me.GKRasporedTroskovaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GKRasporedTroskovaCompleted(Me, New GKRasporedTroskovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    '''Knjizenje troškova - Ukoliko postoji aktivni i definisan cost center , tada upisati definisanu procentualnu vrijednosti na osnovu ugovora
    '''U slucaju da iznos nije ucitan, veç je ucitana samo grupa za knjizenje...
    ''' </summary>
    Public Overloads Sub GKRasporedTroskovaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Iznos As Decimal, ByVal DP As String, ByVal OBRJED As String, ByVal isStorno As Boolean, ByVal DS As System.Data.DataSet)
        ' Overload without userState; forwards Nothing.
        Me.GKRasporedTroskovaAsync(FirmaID, ID, Iznos, DP, OBRJED, isStorno, DS, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are created on the first call and reused for the lifetime of this client instance.
    ''' </summary>
    Public Overloads Sub GKRasporedTroskovaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Iznos As Decimal, ByVal DP As String, ByVal OBRJED As String, ByVal isStorno As Boolean, ByVal DS As System.Data.DataSet, ByVal userState As Object)
        If (Me.onBeginGKRasporedTroskovaDelegate Is Nothing) Then
            Me.onBeginGKRasporedTroskovaDelegate = AddressOf Me.OnBeginGKRasporedTroskova
        End If
        If (Me.onEndGKRasporedTroskovaDelegate Is Nothing) Then
            Me.onEndGKRasporedTroskovaDelegate = AddressOf Me.OnEndGKRasporedTroskova
        End If
        If (Me.onGKRasporedTroskovaCompletedDelegate Is Nothing) Then
            Me.onGKRasporedTroskovaCompletedDelegate = AddressOf Me.OnGKRasporedTroskovaCompleted
        End If
        ' The seven values are boxed in the order OnBeginGKRasporedTroskova expects; the method
        ' returns immediately and the reply comes through GKRasporedTroskovaCompleted.
        MyBase.InvokeAsync(Me.onBeginGKRasporedTroskovaDelegate, New Object() {FirmaID, ID, Iznos, DP, OBRJED, isStorno, DS}, Me.onEndGKRasporedTroskovaDelegate, Me.onGKRasporedTroskovaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking forward of the four values; DATNALOG is sent as a full Date with its time part
    ''' intact, since nothing here trims it to a whole day.
    ''' </summary>
    Public Function GKRasporedTroskova_Nalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date) As String Implements LineWin.CloudGK.ICloudGK.GKRasporedTroskova_Nalog
        Return MyBase.Channel.GKRasporedTroskova_Nalog(FirmaID, VN, Nalog, DATNALOG)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; finish it with EndGKRasporedTroskova_Nalog.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginGKRasporedTroskova_Nalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKRasporedTroskova_Nalog
        Return MyBase.Channel.BeginGKRasporedTroskova_Nalog(FirmaID, VN, Nalog, DATNALOG, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the call started by BeginGKRasporedTroskova_Nalog and returns its string or
    ''' rethrows its error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndGKRasporedTroskova_Nalog(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKRasporedTroskova_Nalog
        Return MyBase.Channel.EndGKRasporedTroskova_Nalog(result)
    End Function
    
    ''' <summary>
    ''' Unpacks FirmaID, VN, Nalog and DATNALOG from indices 0 to 3 in the order
    ''' GKRasporedTroskova_NalogAsync boxed them.
    ''' </summary>
    Private Function OnBeginGKRasporedTroskova_Nalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim VN As String = CType(inValues(1),String)
        Dim Nalog As String = CType(inValues(2),String)
        ' Date is a value type, so it travels boxed and unboxes here to the same value.
        Dim DATNALOG As Date = CType(inValues(3),Date)
        Return Me.BeginGKRasporedTroskova_Nalog(FirmaID, VN, Nalog, DATNALOG, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' One-element array holding the string reply.
    ''' </summary>
    Private Function OnEndGKRasporedTroskova_Nalog(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGKRasporedTroskova_Nalog(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises GKRasporedTroskova_NalogCompleted only if a handler is attached.
    ''' </summary>
    Private Sub OnGKRasporedTroskova_NalogCompleted(ByVal state As Object)
        If (Not (Me.GKRasporedTroskova_NalogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GKRasporedTroskova_NalogCompleted(Me, New GKRasporedTroskova_NalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    '''Knjizenje troškova - Ukoliko postoji aktivni i definisan cost center , tada upisati definisanu procentualnu vrijednosti na osnovu ugovora
    '''U slucaju da iznos nije ucitan, veç je ucitana samo grupa za knjizenje...
    ''' </summary>
    Public Overloads Sub GKRasporedTroskova_NalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date)
        ' Forwards with a Nothing userState.
        Me.GKRasporedTroskova_NalogAsync(FirmaID, VN, Nalog, DATNALOG, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are created on the first call and cached in instance fields.
    ''' </summary>
    Public Overloads Sub GKRasporedTroskova_NalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal userState As Object)
        If (Me.onBeginGKRasporedTroskova_NalogDelegate Is Nothing) Then
            Me.onBeginGKRasporedTroskova_NalogDelegate = AddressOf Me.OnBeginGKRasporedTroskova_Nalog
        End If
        If (Me.onEndGKRasporedTroskova_NalogDelegate Is Nothing) Then
            Me.onEndGKRasporedTroskova_NalogDelegate = AddressOf Me.OnEndGKRasporedTroskova_Nalog
        End If
        If (Me.onGKRasporedTroskova_NalogCompletedDelegate Is Nothing) Then
            Me.onGKRasporedTroskova_NalogCompletedDelegate = AddressOf Me.OnGKRasporedTroskova_NalogCompleted
        End If
        ' Boxing order must match OnBeginGKRasporedTroskova_Nalog; the result comes back only
        ' through the completed event.
        MyBase.InvokeAsync(Me.onBeginGKRasporedTroskova_NalogDelegate, New Object() {FirmaID, VN, Nalog, DATNALOG}, Me.onEndGKRasporedTroskova_NalogDelegate, Me.onGKRasporedTroskova_NalogCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call with a ByRef message: the value passed in is sent, and whatever the service
    ''' returns for sMessage is written back into the caller's variable alongside the returned
    ''' DataSet.
    ''' </summary>
    Public Function BilansKupacaReport(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPuniPromet As Boolean, ByVal TipPartnera As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.BilansKupacaReport
        Return MyBase.Channel.BilansKupacaReport(Firma, OdDat, DoDat, isPuniPromet, TipPartnera, sMessage)
    End Function
    
    ''' <summary>
    ''' sMessage is ByRef here, but only its incoming value is used to start the call; the message
    ''' the service sends back is available only from EndBilansKupacaReport.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginBilansKupacaReport(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPuniPromet As Boolean, ByVal TipPartnera As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBilansKupacaReport
        Return MyBase.Channel.BeginBilansKupacaReport(Firma, OdDat, DoDat, isPuniPromet, TipPartnera, sMessage, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Takes sMessage before the IAsyncResult; after it returns, the variable holds the message the
    ''' service sent back, and the return value is the DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndBilansKupacaReport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndBilansKupacaReport
        Return MyBase.Channel.EndBilansKupacaReport(sMessage, result)
    End Function
    
    ''' <summary>
    ''' Unpacks the six values boxed by BilansKupacaReportAsync: Firma, OdDat, DoDat, isPuniPromet,
    ''' TipPartnera and sMessage at indices 0 to 5.
    ''' </summary>
    Private Function OnBeginBilansKupacaReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0),String)
        Dim OdDat As Date = CType(inValues(1),Date)
        Dim DoDat As Date = CType(inValues(2),Date)
        Dim isPuniPromet As Boolean = CType(inValues(3),Boolean)
        Dim TipPartnera As Short = CType(inValues(4),Short)
        ' This local copy is passed ByRef to BeginBilansKupacaReport, so any change made to it is
        ' dropped; the outgoing message only needs its value at send time.
        Dim sMessage As String = CType(inValues(5),String)
        Return Me.BeginBilansKupacaReport(Firma, OdDat, DoDat, isPuniPromet, TipPartnera, sMessage, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' End callback with two outputs: the reply message and the DataSet.
    ''' </summary>
    Private Function OnEndBilansKupacaReport(ByVal result As System.IAsyncResult) As Object()
        ' GetDefaultValueForInitialization returns the type's default, Nothing for String, giving
        ' the ByRef argument a defined starting value that EndBilansKupacaReport then overwrites.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
        Dim retVal As System.Data.DataSet = Me.EndBilansKupacaReport(sMessage, result)
        ' Order matters: Results(0) holds the message and Results(1) the DataSet, so code reading
        ' e.Results must use these positions rather than the single-slot layout every other
        ' operation in this class uses.
        Return New Object() {sMessage, retVal}
    End Function
    
    ''' <summary>
    ''' Raises BilansKupacaReportCompleted only if a handler is attached; the two-element results
    ''' array is passed on unchanged.
    ''' </summary>
    Private Sub OnBilansKupacaReportCompleted(ByVal state As Object)
        If (Not (Me.BilansKupacaReportCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent BilansKupacaReportCompleted(Me, New BilansKupacaReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    '''Report koji daje promet i stanje buyera/kupaca. 
    ''' </summary>
    Public Overloads Sub BilansKupacaReportAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPuniPromet As Boolean, ByVal TipPartnera As Short, ByVal sMessage As String)
        ' sMessage is ByVal here, so the caller's variable is never updated; the reply message
        ' arrives only in the completed event's results.
        Me.BilansKupacaReportAsync(Firma, OdDat, DoDat, isPuniPromet, TipPartnera, sMessage, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are created on the first call and cached in instance fields.
    ''' </summary>
    Public Overloads Sub BilansKupacaReportAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPuniPromet As Boolean, ByVal TipPartnera As Short, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginBilansKupacaReportDelegate Is Nothing) Then
            Me.onBeginBilansKupacaReportDelegate = AddressOf Me.OnBeginBilansKupacaReport
        End If
        If (Me.onEndBilansKupacaReportDelegate Is Nothing) Then
            Me.onEndBilansKupacaReportDelegate = AddressOf Me.OnEndBilansKupacaReport
        End If
        If (Me.onBilansKupacaReportCompletedDelegate Is Nothing) Then
            Me.onBilansKupacaReportCompletedDelegate = AddressOf Me.OnBilansKupacaReportCompleted
        End If
        ' Six values boxed in the order OnBeginBilansKupacaReport reads; OdDat and DoDat are sent
        ' as given, with no check here that OdDat comes before DoDat.
        MyBase.InvokeAsync(Me.onBeginBilansKupacaReportDelegate, New Object() {Firma, OdDat, DoDat, isPuniPromet, TipPartnera, sMessage}, Me.onEndBilansKupacaReportDelegate, Me.onBilansKupacaReportCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call returning the service's DataSet; AVR_PVR is passed on as a Short without any
    ''' range check here.
    ''' </summary>
    Public Function AVR_PopulateGRID(ByVal FirmaID As String, ByVal AVR_PVR As Short) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.AVR_PopulateGRID
        Return MyBase.Channel.AVR_PopulateGRID(FirmaID, AVR_PVR)
    End Function
    
    ''' <summary>
    ''' Starts the call without blocking; finish it with EndAVR_PopulateGRID.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAVR_PopulateGRID(ByVal FirmaID As String, ByVal AVR_PVR As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginAVR_PopulateGRID
        Return MyBase.Channel.BeginAVR_PopulateGRID(FirmaID, AVR_PVR, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the DataSet or rethrows the error for an IAsyncResult from BeginAVR_PopulateGRID.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAVR_PopulateGRID(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndAVR_PopulateGRID
        Return MyBase.Channel.EndAVR_PopulateGRID(result)
    End Function
    
    ''' <summary>
    ''' Index 0 is FirmaID and index 1 the boxed Short AVR_PVR, as AVR_PopulateGRIDAsync packed
    ''' them.
    ''' </summary>
    Private Function OnBeginAVR_PopulateGRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim AVR_PVR As Short = CType(inValues(1),Short)
        Return Me.BeginAVR_PopulateGRID(FirmaID, AVR_PVR, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Wraps the DataSet reply in a one-element array for e.Results.
    ''' </summary>
    Private Function OnEndAVR_PopulateGRID(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndAVR_PopulateGRID(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises AVR_PopulateGRIDCompleted only if a handler is attached.
    ''' </summary>
    Private Sub OnAVR_PopulateGRIDCompleted(ByVal state As Object)
        If (Not (Me.AVR_PopulateGRIDCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent AVR_PopulateGRIDCompleted(Me, New AVR_PopulateGRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    '''Ucitavanje grida kada se radi avansno date u obavezu....
    ''' </summary>
    Public Overloads Sub AVR_PopulateGRIDAsync(ByVal FirmaID As String, ByVal AVR_PVR As Short)
        ' Forwards with a Nothing userState.
        Me.AVR_PopulateGRIDAsync(FirmaID, AVR_PVR, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are created on the first call and cached in instance fields.
    ''' </summary>
    Public Overloads Sub AVR_PopulateGRIDAsync(ByVal FirmaID As String, ByVal AVR_PVR As Short, ByVal userState As Object)
        If (Me.onBeginAVR_PopulateGRIDDelegate Is Nothing) Then
            Me.onBeginAVR_PopulateGRIDDelegate = AddressOf Me.OnBeginAVR_PopulateGRID
        End If
        If (Me.onEndAVR_PopulateGRIDDelegate Is Nothing) Then
            Me.onEndAVR_PopulateGRIDDelegate = AddressOf Me.OnEndAVR_PopulateGRID
        End If
        If (Me.onAVR_PopulateGRIDCompletedDelegate Is Nothing) Then
            Me.onAVR_PopulateGRIDCompletedDelegate = AddressOf Me.OnAVR_PopulateGRIDCompleted
        End If
        ' Boxing order must match OnBeginAVR_PopulateGRID; the DataSet is delivered through
        ' AVR_PopulateGRIDCompleted.
        MyBase.InvokeAsync(Me.onBeginAVR_PopulateGRIDDelegate, New Object() {FirmaID, AVR_PVR}, Me.onEndAVR_PopulateGRIDDelegate, Me.onAVR_PopulateGRIDCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking forward of six values including a DataSet; only the string reply comes back.
    ''' </summary>
    Public Function AVR_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal DS As System.Data.DataSet, ByVal AVRPVR As Short) As String Implements LineWin.CloudGK.ICloudGK.AVR_Knjizi
        Return MyBase.Channel.AVR_Knjizi(FirmaID, VN, Nalog, DATNALOG, DS, AVRPVR)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the same six-value call; pair it with EndAVR_Knjizi.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAVR_Knjizi(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal DS As System.Data.DataSet, ByVal AVRPVR As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginAVR_Knjizi
        Return MyBase.Channel.BeginAVR_Knjizi(FirmaID, VN, Nalog, DATNALOG, DS, AVRPVR, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a BeginAVR_Knjizi call and rethrows any failure.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAVR_Knjizi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndAVR_Knjizi
        Return MyBase.Channel.EndAVR_Knjizi(result)
    End Function
    
    ''' <summary>
    ''' Unpacks FirmaID, VN, Nalog, DATNALOG, DS and AVRPVR at indices 0 to 5; the DataSet sits
    ''' before the Short here, so the index of each value must be kept in step with AVR_KnjiziAsync.
    ''' </summary>
    Private Function OnBeginAVR_Knjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim VN As String = CType(inValues(1),String)
        Dim Nalog As String = CType(inValues(2),String)
        Dim DATNALOG As Date = CType(inValues(3),Date)
        Dim DS As System.Data.DataSet = CType(inValues(4),System.Data.DataSet)
        Dim AVRPVR As Short = CType(inValues(5),Short)
        Return Me.BeginAVR_Knjizi(FirmaID, VN, Nalog, DATNALOG, DS, AVRPVR, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the string reply for e.Results.
    ''' </summary>
    Private Function OnEndAVR_Knjizi(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAVR_Knjizi(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises AVR_KnjiziCompleted only if a handler is attached.
    ''' </summary>
    Private Sub OnAVR_KnjiziCompleted(ByVal state As Object)
        If (Not (Me.AVR_KnjiziCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent AVR_KnjiziCompleted(Me, New AVR_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub AVR_KnjiziAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal DS As System.Data.DataSet, ByVal AVRPVR As Short)
        Me.AVR_KnjiziAsync(FirmaID, VN, Nalog, DATNALOG, DS, AVRPVR, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are created on the first call and cached in instance fields.
    ''' </summary>
    Public Overloads Sub AVR_KnjiziAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DATNALOG As Date, ByVal DS As System.Data.DataSet, ByVal AVRPVR As Short, ByVal userState As Object)
        If (Me.onBeginAVR_KnjiziDelegate Is Nothing) Then
            Me.onBeginAVR_KnjiziDelegate = AddressOf Me.OnBeginAVR_Knjizi
        End If
        If (Me.onEndAVR_KnjiziDelegate Is Nothing) Then
            Me.onEndAVR_KnjiziDelegate = AddressOf Me.OnEndAVR_Knjizi
        End If
        If (Me.onAVR_KnjiziCompletedDelegate Is Nothing) Then
            Me.onAVR_KnjiziCompletedDelegate = AddressOf Me.OnAVR_KnjiziCompleted
        End If
        ' Boxing order must match OnBeginAVR_Knjizi; the reply arrives through
        ' AVR_KnjiziCompleted.
        MyBase.InvokeAsync(Me.onBeginAVR_KnjiziDelegate, New Object() {FirmaID, VN, Nalog, DATNALOG, DS, AVRPVR}, Me.onEndAVR_KnjiziDelegate, Me.onAVR_KnjiziCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking forward of FirmaID and ID; returns the service's string reply.
    ''' </summary>
    Public Function AVR_Razduzi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudGK.ICloudGK.AVR_Razduzi
        Return MyBase.Channel.AVR_Razduzi(FirmaID, ID)
    End Function
    
    ''' <summary>
    ''' Non-blocking start; finish it with EndAVR_Razduzi.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginAVR_Razduzi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginAVR_Razduzi
        Return MyBase.Channel.BeginAVR_Razduzi(FirmaID, ID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a BeginAVR_Razduzi call and rethrows any failure.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndAVR_Razduzi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndAVR_Razduzi
        Return MyBase.Channel.EndAVR_Razduzi(result)
    End Function
    
    ''' <summary>
    ''' Index 0 is FirmaID and index 1 the boxed Integer ID.
    ''' </summary>
    Private Function OnBeginAVR_Razduzi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim ID As Integer = CType(inValues(1),Integer)
        Return Me.BeginAVR_Razduzi(FirmaID, ID, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Boxes the string reply for e.Results.
    ''' </summary>
    Private Function OnEndAVR_Razduzi(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndAVR_Razduzi(result)
        Return New Object() {retVal}
    End Function
    
    ''' <summary>
    ''' Raises AVR_RazduziCompleted only if a handler is attached.
    ''' </summary>
    Private Sub OnAVR_RazduziCompleted(ByVal state As Object)
        If (Not (Me.AVR_RazduziCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent AVR_RazduziCompleted(Me, New AVR_RazduziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards with a Nothing userState.
    ''' </summary>
    Public Overloads Sub AVR_RazduziAsync(ByVal FirmaID As String, ByVal ID As Integer)
        Me.AVR_RazduziAsync(FirmaID, ID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Delegates are created on the first call and cached in instance fields.
    ''' </summary>
    Public Overloads Sub AVR_RazduziAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
        If (Me.onBeginAVR_RazduziDelegate Is Nothing) Then
            Me.onBeginAVR_RazduziDelegate = AddressOf Me.OnBeginAVR_Razduzi
        End If
        If (Me.onEndAVR_RazduziDelegate Is Nothing) Then
            Me.onEndAVR_RazduziDelegate = AddressOf Me.OnEndAVR_Razduzi
        End If
        If (Me.onAVR_RazduziCompletedDelegate Is Nothing) Then
            Me.onAVR_RazduziCompletedDelegate = AddressOf Me.OnAVR_RazduziCompleted
        End If
        ' Boxing order must match OnBeginAVR_Razduzi; the reply arrives through
        ' AVR_RazduziCompleted.
        MyBase.InvokeAsync(Me.onBeginAVR_RazduziDelegate, New Object() {FirmaID, ID}, Me.onEndAVR_RazduziDelegate, Me.onAVR_RazduziCompletedDelegate, userState)
    End Sub
    
End Class
End Namespace
