' Exposes remote service operations through a ClientBase channel in three calling styles: blocking
' calls, Begin/End pairs, and event-based Async methods. Blocking and Begin calls pack loose
' arguments into a request object, or pass them straight through for the Inventure_ operations,
' and send it over MyBase.Channel. End calls and blocking calls unwrap the ServisiResponseDT into
' a returned DataTable plus the sOdgovor out string. The Async methods hand private
' OnBegin/OnEnd/On…Completed helpers to ClientBase.InvokeAsync. Those helpers box and unbox the
' arguments by position, so the order of each object array has to match across the Async method
' and its OnBegin helper.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state, so the completed event
        ''' sees Nothing in e.UserState.
        ''' </summary>
        Public Overloads Sub PopulateGridOstaliZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridOstaliZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Starts PopulateGridOstaliZag without blocking; the caller learns the outcome only
        ''' through the matching completed event, not through a return value.
        ''' </summary>
        Public Overloads Sub PopulateGridOstaliZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            ' The three delegates are created on the first Async call and stored in instance
            ' fields, so later calls reuse the same delegate objects instead of allocating new
            ' ones each time.
            If (Me.onBeginPopulateGridOstaliZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridOstaliZagDelegate = AddressOf Me.OnBeginPopulateGridOstaliZag
            End If
            If (Me.onEndPopulateGridOstaliZagDelegate Is Nothing) Then
                Me.onEndPopulateGridOstaliZagDelegate = AddressOf Me.OnEndPopulateGridOstaliZag
            End If
            If (Me.onPopulateGridOstaliZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridOstaliZagCompletedDelegate = AddressOf Me.OnPopulateGridOstaliZagCompleted
            End If
            ' InvokeAsync runs the begin delegate with this object array, runs the end delegate
            ' when the call finishes, and then posts the completed delegate through the
            ' synchronization context captured at the start, which for a UI caller is its UI
            ' thread. The array order FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer is the
            ' order the begin helper reads back by index.
            Me.InvokeAsync(Me.onBeginPopulateGridOstaliZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridOstaliZagDelegate, Me.onPopulateGridOstaliZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level implementation of the service contract; it sends the whole
        ''' ServisiRequestID unchanged to the channel. EditorBrowsable Advanced hides it from
        ''' default IntelliSense so callers see the flattened overload instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PopulateGridOstaliSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridOstaliSta
            Return MyBase.Channel.PopulateGridOstaliSta(request)
        End Function
        
        ''' <summary>
        ''' Blocking wrapper: builds a ServisiRequestID from FirmaID and ID, sends it, and splits
        ''' the reply. For example, a call with ID = 7 sends a request whose ID field is 7 and
        ''' returns the reply's XDT table while writing its sOdgovor text into the ByRef argument.
        ''' </summary>
        Public Function PopulateGridOstaliSta(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' The call goes through the interface so that it resolves to the message-based
            ' implementation, not back to this same-named flattened overload; that implementation
            ' forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridOstaliSta(inValue)
            ' sOdgovor is assigned before the table is returned, so the out value is set whenever
            ' the call itself returns normally; a fault thrown by the channel leaves it untouched.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin half of the message-level asynchronous pattern. The IAsyncResult it returns must
        ''' later be passed to EndPopulateGridOstaliSta to collect the reply or its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPopulateGridOstaliSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridOstaliSta
            Return MyBase.Channel.BeginPopulateGridOstaliSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin overload used by OnBeginPopulateGridOstaliSta; it builds the same
        ''' request object as the blocking wrapper and starts the call without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridOstaliSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridOstaliSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginPopulateGridOstaliSta and returns the raw response
        ''' message; a service fault or communication error surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPopulateGridOstaliSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridOstaliSta
            Return MyBase.Channel.EndPopulateGridOstaliSta(result)
        End Function
        
        ''' <summary>
        ''' Flattened End overload: takes the raw response from the interface End method and splits
        ''' it into the returned table and the sOdgovor out string, just as the blocking wrapper
        ''' does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridOstaliSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridOstaliSta(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Adapter from InvokeAsync's object array back to typed arguments. Index 0 is FirmaID and
        ''' index 1 is ID, matching the array built in PopulateGridOstaliStaAsync; swapping either
        ''' order would feed values into the wrong parameters or fail the conversion.
        ''' </summary>
        Private Function OnBeginPopulateGridOstaliSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridOstaliSta(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Adapter called by InvokeAsync once the call finishes; it converts the typed End results
        ''' into the object array that becomes e.Results.
        ''' </summary>
        Private Function OnEndPopulateGridOstaliSta(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, so sOdgovor starts as
            ' Nothing before the ByRef End call overwrites it.
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridOstaliSta(result, sOdgovor)
            ' Result order is fixed: index 0 holds the sOdgovor text and index 1 the DataTable,
            ' and e.Results carries this array into the completed event args unchanged.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync; state is the InvokeAsyncCompletedEventArgs
        ''' built there, carrying the results array, any captured exception, the cancelled flag and
        ''' the caller's userState.
        ''' </summary>
        Private Sub OnPopulateGridOstaliStaCompleted(ByVal state As Object)
            ' Checks the event's backing field so that no event-args object is built when nothing
            ' is subscribed; the completion is then simply dropped.
            If (Not (Me.PopulateGridOstaliStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged, so a handler must check
                ' e.Error before reading any result, because a failed call leaves no usable
                ' results.
                RaiseEvent PopulateGridOstaliStaCompleted(Me, New PopulateGridOstaliStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts PopulateGridOstaliSta with a Nothing user state; handlers cannot tell overlapping
        ''' calls apart by UserState when this overload is used.
        ''' </summary>
        Public Overloads Sub PopulateGridOstaliStaAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.PopulateGridOstaliStaAsync(FirmaID, ID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for PopulateGridOstaliSta. It returns immediately, and the table
        ''' and sOdgovor arrive later through PopulateGridOstaliStaCompleted.
        ''' </summary>
        Public Overloads Sub PopulateGridOstaliStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginPopulateGridOstaliStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridOstaliStaDelegate = AddressOf Me.OnBeginPopulateGridOstaliSta
            End If
            If (Me.onEndPopulateGridOstaliStaDelegate Is Nothing) Then
                Me.onEndPopulateGridOstaliStaDelegate = AddressOf Me.OnEndPopulateGridOstaliSta
            End If
            If (Me.onPopulateGridOstaliStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridOstaliStaCompletedDelegate = AddressOf Me.OnPopulateGridOstaliStaCompleted
            End If
            ' Packs FirmaID at index 0 and ID at index 1; OnBeginPopulateGridOstaliSta unboxes
            ' them at those same positions.
            Me.InvokeAsync(Me.onBeginPopulateGridOstaliStaDelegate, New Object() {FirmaID, ID}, Me.onEndPopulateGridOstaliStaDelegate, Me.onPopulateGridOstaliStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level contract method for PopulateGridNivInvZag; it takes a
        ''' RobnoPopulateRequest, the same seven-field request shape that the OstaliZag Async path
        ''' packs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PopulateGridNivInvZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridNivInvZag
            Return MyBase.Channel.PopulateGridNivInvZag(request)
        End Function
        
        ''' <summary>
        ''' Blocking wrapper that copies all seven arguments one-to-one into a RobnoPopulateRequest.
        ''' For example, Mjesec = 3 and VD = 2 arrive as request fields Mjesec = 3 and VD = 2, and
        ''' the reply is split into the returned table and sOdgovor.
        ''' </summary>
        Public Function PopulateGridNivInvZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' Routed through the interface cast so that it reaches the RobnoPopulateRequest
            ' overload, which forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridNivInvZag(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin half of the message-level pattern; the returned IAsyncResult is the only handle
        ''' for collecting this call's reply through EndPopulateGridNivInvZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPopulateGridNivInvZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridNivInvZag
            Return MyBase.Channel.BeginPopulateGridNivInvZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin overload; it fills the request exactly as the blocking wrapper does, so
        ''' both paths send identical messages for the same arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNivInvZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridNivInvZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns the raw ServisiResponseDT; exceptions from the service or
        ''' the transport are raised here rather than at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPopulateGridNivInvZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridNivInvZag
            Return MyBase.Channel.EndPopulateGridNivInvZag(result)
        End Function
        
        ''' <summary>
        ''' Splits the raw response so that asynchronous callers get the same table-plus-sOdgovor
        ''' shape as the blocking wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridNivInvZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPopulateGridNivInvZag(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads the seven boxed arguments by position: 0 FirmaID, 1 Godina, 2 Konto, 3 Mjesec, 4
        ''' VD, 5 Vrsta, 6 Juzer. These positions must stay aligned with the array in
        ''' PopulateGridNivInvZagAsync.
        ''' </summary>
        Private Function OnBeginPopulateGridNivInvZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridNivInvZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces the two-element result array, sOdgovor first and the DataTable second, that
        ''' InvokeAsync stores in e.Results.
        ''' </summary>
        Private Function OnEndPopulateGridNivInvZag(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridNivInvZag(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for the NivInvZag Async path; it rewraps the generic InvokeAsync
        ''' args into the operation-specific event args type.
        ''' </summary>
        Private Sub OnPopulateGridNivInvZagCompleted(ByVal state As Object)
            ' With no subscriber, the results are discarded and no args object is allocated.
            If (Not (Me.PopulateGridNivInvZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' A failed call still raises the event, with e.Error set, so handlers must check
                ' it before using the results.
                RaiseEvent PopulateGridNivInvZagCompleted(Me, New PopulateGridNivInvZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that starts the call with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub PopulateGridNivInvZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            Me.PopulateGridNivInvZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for PopulateGridNivInvZag; the cached delegates are created
        ''' lazily here and reused by every later call on this client instance.
        ''' </summary>
        Public Overloads Sub PopulateGridNivInvZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridNivInvZagDelegate Is Nothing) Then
                Me.onBeginPopulateGridNivInvZagDelegate = AddressOf Me.OnBeginPopulateGridNivInvZag
            End If
            If (Me.onEndPopulateGridNivInvZagDelegate Is Nothing) Then
                Me.onEndPopulateGridNivInvZagDelegate = AddressOf Me.OnEndPopulateGridNivInvZag
            End If
            If (Me.onPopulateGridNivInvZagCompletedDelegate Is Nothing) Then
                Me.onPopulateGridNivInvZagCompletedDelegate = AddressOf Me.OnPopulateGridNivInvZagCompleted
            End If
            ' The seven arguments are boxed in declaration order; the Short values stay boxed
            ' Shorts until OnBeginPopulateGridNivInvZag converts them back.
            Me.InvokeAsync(Me.onBeginPopulateGridNivInvZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridNivInvZagDelegate, Me.onPopulateGridNivInvZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level contract method for StanjeSaldoArtiklaNaSkladistu; it takes a
        ''' ServisiRequest5 and returns the common ServisiResponseDT reply type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function StanjeSaldoArtiklaNaSkladistu(ByVal request As LineWin.CloudRMServisi.ServisiRequest5) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.StanjeSaldoArtiklaNaSkladistu
            Return MyBase.Channel.StanjeSaldoArtiklaNaSkladistu(request)
        End Function
        
        ''' <summary>
        ''' Blocking wrapper that copies Datum, FirmaID, Sifra, Skladiste and VS into a
        ''' ServisiRequest5, then returns the reply table and sets sOdgovor. VS is a Byte here,
        ''' unlike the Short VS in the Inventure_ operations, so callers passing a wider value must
        ''' convert it first.
        ''' </summary>
        Public Function StanjeSaldoArtiklaNaSkladistu(ByVal Datum As Date, ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal VS As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest5 = New LineWin.CloudRMServisi.ServisiRequest5()
            inValue.Datum = Datum
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.Skladiste = Skladiste
            inValue.VS = VS
            ' The interface cast makes the call resolve to the message-based overload instead of
            ' recursing into this flattened one.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).StanjeSaldoArtiklaNaSkladistu(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin half for the stock-balance query; it is paired with
        ''' EndStanjeSaldoArtiklaNaSkladistu through the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginStanjeSaldoArtiklaNaSkladistu(ByVal request As LineWin.CloudRMServisi.ServisiRequest5, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginStanjeSaldoArtiklaNaSkladistu
            Return MyBase.Channel.BeginStanjeSaldoArtiklaNaSkladistu(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin overload used by the Async path; it builds the same ServisiRequest5 as
        ''' the blocking wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStanjeSaldoArtiklaNaSkladistu(ByVal Datum As Date, ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal VS As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest5 = New LineWin.CloudRMServisi.ServisiRequest5()
            inValue.Datum = Datum
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.Skladiste = Skladiste
            inValue.VS = VS
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginStanjeSaldoArtiklaNaSkladistu(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the stock-balance call and returns the raw response; errors from the channel
        ''' surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndStanjeSaldoArtiklaNaSkladistu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndStanjeSaldoArtiklaNaSkladistu
            Return MyBase.Channel.EndStanjeSaldoArtiklaNaSkladistu(result)
        End Function
        
        ''' <summary>
        ''' Unwraps the response so that the asynchronous caller gets the table as the return value
        ''' and the status text through sOdgovor.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStanjeSaldoArtiklaNaSkladistu(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndStanjeSaldoArtiklaNaSkladistu(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Positions follow the Async method's array: 0 Datum, 1 FirmaID, 2 Sifra, 3 Skladiste, 4
        ''' VS. Datum comes first here, unlike the FirmaID-first layout of the other operations, so
        ''' copying a neighbouring helper's index order would mismatch.
        ''' </summary>
        Private Function OnBeginStanjeSaldoArtiklaNaSkladistu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Datum As Date = CType(inValues(0),Date)
            Dim FirmaID As String = CType(inValues(1),String)
            Dim Sifra As String = CType(inValues(2),String)
            Dim Skladiste As Short = CType(inValues(3),Short)
            Dim VS As Byte = CType(inValues(4),Byte)
            Return Me.BeginStanjeSaldoArtiklaNaSkladistu(Datum, FirmaID, Sifra, Skladiste, VS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects both outputs into an array ordered sOdgovor, then table, for the completed
        ''' event.
        ''' </summary>
        Private Function OnEndStanjeSaldoArtiklaNaSkladistu(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndStanjeSaldoArtiklaNaSkladistu(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Marshals the InvokeAsync completion into StanjeSaldoArtiklaNaSkladistuCompleted, passing
        ''' through the results, the error, the cancelled flag and the user state.
        ''' </summary>
        Private Sub OnStanjeSaldoArtiklaNaSkladistuCompleted(ByVal state As Object)
            ' No event args are built unless a handler is attached.
            If (Not (Me.StanjeSaldoArtiklaNaSkladistuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent StanjeSaldoArtiklaNaSkladistuCompleted(Me, New StanjeSaldoArtiklaNaSkladistuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the stock-balance query with no user state attached.
        ''' </summary>
        Public Overloads Sub StanjeSaldoArtiklaNaSkladistuAsync(ByVal Datum As Date, ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal VS As Byte)
            Me.StanjeSaldoArtiklaNaSkladistuAsync(Datum, FirmaID, Sifra, Skladiste, VS, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for the stock-balance query; it returns at once, and the results
        ''' arrive only through StanjeSaldoArtiklaNaSkladistuCompleted.
        ''' </summary>
        Public Overloads Sub StanjeSaldoArtiklaNaSkladistuAsync(ByVal Datum As Date, ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal VS As Byte, ByVal userState As Object)
            If (Me.onBeginStanjeSaldoArtiklaNaSkladistuDelegate Is Nothing) Then
                Me.onBeginStanjeSaldoArtiklaNaSkladistuDelegate = AddressOf Me.OnBeginStanjeSaldoArtiklaNaSkladistu
            End If
            If (Me.onEndStanjeSaldoArtiklaNaSkladistuDelegate Is Nothing) Then
                Me.onEndStanjeSaldoArtiklaNaSkladistuDelegate = AddressOf Me.OnEndStanjeSaldoArtiklaNaSkladistu
            End If
            If (Me.onStanjeSaldoArtiklaNaSkladistuCompletedDelegate Is Nothing) Then
                Me.onStanjeSaldoArtiklaNaSkladistuCompletedDelegate = AddressOf Me.OnStanjeSaldoArtiklaNaSkladistuCompleted
            End If
            ' Datum is boxed at index 0 to match the reading order in
            ' OnBeginStanjeSaldoArtiklaNaSkladistu.
            Me.InvokeAsync(Me.onBeginStanjeSaldoArtiklaNaSkladistuDelegate, New Object() {Datum, FirmaID, Sifra, Skladiste, VS}, Me.onEndStanjeSaldoArtiklaNaSkladistuDelegate, Me.onStanjeSaldoArtiklaNaSkladistuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the grid operations, this contract method takes its parameters directly rather
        ''' than a request message and returns a plain String, so no wrapping or unwrapping happens
        ''' on either side.
        ''' </summary>
        Function Inventure_SpajanjeSifriAzuriranjeStanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.Inventure_SpajanjeSifriAzuriranjeStanja
            Return MyBase.Channel.Inventure_SpajanjeSifriAzuriranjeStanja(FirmaID, ZagID, Skladiste, VS, NaDan)
        End Function
        
        ''' <summary>
        ''' Begin half with the five loose parameters forwarded straight to the channel; there is no
        ''' separate flattened overload, because the contract already has that shape.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginInventure_SpajanjeSifriAzuriranjeStanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginInventure_SpajanjeSifriAzuriranjeStanja
            Return MyBase.Channel.BeginInventure_SpajanjeSifriAzuriranjeStanja(FirmaID, ZagID, Skladiste, VS, NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String result of the finished call; exceptions from the service or the
        ''' transport are raised here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndInventure_SpajanjeSifriAzuriranjeStanja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndInventure_SpajanjeSifriAzuriranjeStanja
            Return MyBase.Channel.EndInventure_SpajanjeSifriAzuriranjeStanja(result)
        End Function
        
        ''' <summary>
        ''' Unboxes in the order packed by Inventure_SpajanjeSifriAzuriranjeStanjaAsync: 0 FirmaID,
        ''' 1 ZagID, 2 Skladiste, 3 VS, 4 NaDan. VS is a Short here, not the Byte used by the
        ''' stock-balance query.
        ''' </summary>
        Private Function OnBeginInventure_SpajanjeSifriAzuriranjeStanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim VS As Short = CType(inValues(3),Short)
            Dim NaDan As Date = CType(inValues(4),Date)
            Return Me.BeginInventure_SpajanjeSifriAzuriranjeStanja(FirmaID, ZagID, Skladiste, VS, NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String result in a one-element array, so e.Results(0) holds the
        ''' service's reply text.
        ''' </summary>
        Private Function OnEndInventure_SpajanjeSifriAzuriranjeStanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndInventure_SpajanjeSifriAzuriranjeStanja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that raises Inventure_SpajanjeSifriAzuriranjeStanjaCompleted with
        ''' the one-element result array.
        ''' </summary>
        Private Sub OnInventure_SpajanjeSifriAzuriranjeStanjaCompleted(ByVal state As Object)
            ' With no subscriber the String result is discarded; note that this Async path gives
            ' no other way to read it.
            If (Not (Me.Inventure_SpajanjeSifriAzuriranjeStanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Inventure_SpajanjeSifriAzuriranjeStanjaCompleted(Me, New Inventure_SpajanjeSifriAzuriranjeStanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the merge-and-update operation with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Inventure_SpajanjeSifriAzuriranjeStanjaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date)
            Me.Inventure_SpajanjeSifriAzuriranjeStanjaAsync(FirmaID, ZagID, Skladiste, VS, NaDan, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based entry point; the delegate fields are filled on first use, and InvokeAsync
        ''' drives Begin, then End, then the completed callback.
        ''' </summary>
        Public Overloads Sub Inventure_SpajanjeSifriAzuriranjeStanjaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date, ByVal userState As Object)
            If (Me.onBeginInventure_SpajanjeSifriAzuriranjeStanjaDelegate Is Nothing) Then
                Me.onBeginInventure_SpajanjeSifriAzuriranjeStanjaDelegate = AddressOf Me.OnBeginInventure_SpajanjeSifriAzuriranjeStanja
            End If
            If (Me.onEndInventure_SpajanjeSifriAzuriranjeStanjaDelegate Is Nothing) Then
                Me.onEndInventure_SpajanjeSifriAzuriranjeStanjaDelegate = AddressOf Me.OnEndInventure_SpajanjeSifriAzuriranjeStanja
            End If
            If (Me.onInventure_SpajanjeSifriAzuriranjeStanjaCompletedDelegate Is Nothing) Then
                Me.onInventure_SpajanjeSifriAzuriranjeStanjaCompletedDelegate = AddressOf Me.OnInventure_SpajanjeSifriAzuriranjeStanjaCompleted
            End If
            ' Packing order FirmaID, ZagID, Skladiste, VS, NaDan must match the indices read in
            ' OnBeginInventure_SpajanjeSifriAzuriranjeStanja.
            Me.InvokeAsync(Me.onBeginInventure_SpajanjeSifriAzuriranjeStanjaDelegate, New Object() {FirmaID, ZagID, Skladiste, VS, NaDan}, Me.onEndInventure_SpajanjeSifriAzuriranjeStanjaDelegate, Me.onInventure_SpajanjeSifriAzuriranjeStanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Direct-parameter contract method with the same parameter list as
        ''' Inventure_SpajanjeSifriAzuriranjeStanja; it returns the service's String reply
        ''' unchanged.
        ''' </summary>
        Function Inventure_DodavanjeKnjigovodstvenihSifri(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.Inventure_DodavanjeKnjigovodstvenihSifri
            Return MyBase.Channel.Inventure_DodavanjeKnjigovodstvenihSifri(FirmaID, ZagID, Skladiste, VS, NaDan)
        End Function
        
        ''' <summary>
        ''' Begin half that passes the five parameters straight to the channel, with no request
        ''' object built.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginInventure_DodavanjeKnjigovodstvenihSifri(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginInventure_DodavanjeKnjigovodstvenihSifri
            Return MyBase.Channel.BeginInventure_DodavanjeKnjigovodstvenihSifri(FirmaID, ZagID, Skladiste, VS, NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call and returns its String reply; a fault recorded during the call is rethrown
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndInventure_DodavanjeKnjigovodstvenihSifri(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndInventure_DodavanjeKnjigovodstvenihSifri
            Return MyBase.Channel.EndInventure_DodavanjeKnjigovodstvenihSifri(result)
        End Function
        
        ''' <summary>
        ''' Reads the boxed arguments at indices 0 to 4 in the same layout as the merge operation,
        ''' matching the array built in Inventure_DodavanjeKnjigovodstvenihSifriAsync.
        ''' </summary>
        Private Function OnBeginInventure_DodavanjeKnjigovodstvenihSifri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim VS As Short = CType(inValues(3),Short)
            Dim NaDan As Date = CType(inValues(4),Date)
            Return Me.BeginInventure_DodavanjeKnjigovodstvenihSifri(FirmaID, ZagID, Skladiste, VS, NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array whose index 0 becomes e.Results(0) in the completed event.
        ''' </summary>
        Private Function OnEndInventure_DodavanjeKnjigovodstvenihSifri(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndInventure_DodavanjeKnjigovodstvenihSifri(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Inventure_DodavanjeKnjigovodstvenihSifriCompleted on the captured context;
        ''' handlers should check e.Error before reading the result.
        ''' </summary>
        Private Sub OnInventure_DodavanjeKnjigovodstvenihSifriCompleted(ByVal state As Object)
            If (Not (Me.Inventure_DodavanjeKnjigovodstvenihSifriCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Inventure_DodavanjeKnjigovodstvenihSifriCompleted(Me, New Inventure_DodavanjeKnjigovodstvenihSifriCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorthand that starts the call with no user state.
        ''' </summary>
        Public Overloads Sub Inventure_DodavanjeKnjigovodstvenihSifriAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date)
            Me.Inventure_DodavanjeKnjigovodstvenihSifriAsync(FirmaID, ZagID, Skladiste, VS, NaDan, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based entry point for Inventure_DodavanjeKnjigovodstvenihSifri; each call reuses
        ''' the delegates cached by the first call.
        ''' </summary>
        Public Overloads Sub Inventure_DodavanjeKnjigovodstvenihSifriAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Short, ByVal VS As Short, ByVal NaDan As Date, ByVal userState As Object)
            If (Me.onBeginInventure_DodavanjeKnjigovodstvenihSifriDelegate Is Nothing) Then
                Me.onBeginInventure_DodavanjeKnjigovodstvenihSifriDelegate = AddressOf Me.OnBeginInventure_DodavanjeKnjigovodstvenihSifri
            End If
            If (Me.onEndInventure_DodavanjeKnjigovodstvenihSifriDelegate Is Nothing) Then
                Me.onEndInventure_DodavanjeKnjigovodstvenihSifriDelegate = AddressOf Me.OnEndInventure_DodavanjeKnjigovodstvenihSifri
            End If
            If (Me.onInventure_DodavanjeKnjigovodstvenihSifriCompletedDelegate Is Nothing) Then
                Me.onInventure_DodavanjeKnjigovodstvenihSifriCompletedDelegate = AddressOf Me.OnInventure_DodavanjeKnjigovodstvenihSifriCompleted
            End If
            ' The argument order here must stay in step with
            ' OnBeginInventure_DodavanjeKnjigovodstvenihSifri, which reads the values back by
            ' position.
            Me.InvokeAsync(Me.onBeginInventure_DodavanjeKnjigovodstvenihSifriDelegate, New Object() {FirmaID, ZagID, Skladiste, VS, NaDan}, Me.onEndInventure_DodavanjeKnjigovodstvenihSifriDelegate, Me.onInventure_DodavanjeKnjigovodstvenihSifriCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-level contract method for PopulateGridNormativiZag, using the same
        ''' ServisiRequestID request and ServisiResponseDT reply as PopulateGridOstaliSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function PopulateGridNormativiZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridNormativiZag
            Return MyBase.Channel.PopulateGridNormativiZag(request)
        End Function
        
        ''' <summary>
        ''' Blocking wrapper that fills FirmaID and ID, sends the request, and returns XDT while
        ''' setting sOdgovor from the same reply.
        ''' </summary>
        Public Function PopulateGridNormativiZag(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            ' The interface cast sends the call through the message-based implementation, which
            ' forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridNormativiZag(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin half of the message-level pattern for PopulateGridNormativiZag; the returned
        ''' IAsyncResult identifies the call when it is ended.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPopulateGridNormativiZag(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridNormativiZag
            Return MyBase.Channel.BeginPopulateGridNormativiZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin overload that builds the ServisiRequestID from FirmaID and ID and starts
        ''' the call without waiting for the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridNormativiZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridNormativiZag(inValue, callback, asyncState)
        End Function
        
    End Class
End Namespace
