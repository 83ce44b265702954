' Exposes the ICloudGK service operations through a WCF ClientBase proxy, each in up to three
' forms: a blocking call, a Begin/End pair and an event-based XAsync method that reports through
' an XCompleted event. The blocking and Begin/End members forward straight to MyBase.Channel. For
' the XAsync form, ClientBase.InvokeAsync receives three private delegates cached in per-instance
' fields. OnBeginX unpacks the boxed argument array and calls BeginX. OnEndX calls EndX and packs
' the result, plus any ByRef sMessage, into an Object array, and OnXCompleted wraps that array in
' event args and raises the event. The argument order written by each XAsync method must match the
' indexes read back in its OnBeginX.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Data
Imports System.Xml.Serialization

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Closes a Cesije_Print call started with BeginCesije_Print; result must be the
        ''' IAsyncResult that call returned, and a fault from the service is thrown here rather than
        ''' at Begin time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCesije_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndCesije_Print
            Return MyBase.Channel.EndCesije_Print(result)
        End Function
        
        ''' <summary>
        ''' Begin callback handed to InvokeAsync. inValues is the array built in Cesije_PrintAsync
        ''' as {Firma, ID}, so index 0 is converted back to String and index 1 unboxed to Integer
        ''' before the channel call starts.
        ''' </summary>
        Private Function OnBeginCesije_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCesije_Print(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Called by ClientBase once the channel reports completion. An exception thrown by
        ''' EndCesije_Print is caught by InvokeAsync's machinery and delivered as e.Error in the
        ''' completion callback, so none is handled here. The one-element array becomes e.Results,
        ''' with the DataSet at index 0.
        ''' </summary>
        Private Function OnEndCesije_Print(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCesije_Print(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Posted through the AsyncOperation that InvokeAsync created for this call, so under a UI
        ''' synchronization context the handler runs on the thread that called Cesije_PrintAsync.
        ''' Cesije_PrintCompletedEvent is the VB backing field of the event; when it is Nothing no
        ''' handler is attached and the result is simply dropped.
        ''' </summary>
        Private Sub OnCesije_PrintCompleted(ByVal state As Object)
            If (Not (Me.Cesije_PrintCompletedEvent) Is Nothing) Then
                ' state carries the results array, the captured error, the cancel flag and the
                ' userState that ClientBase posts for this call.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' e.Results is passed on as a whole, so the event args see the DataSet at index 0
                ' as packed by OnEndCesije_Print.
                RaiseEvent Cesije_PrintCompleted(Me, New Cesije_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with userState Nothing; without a state object, overlapping calls cannot be
        ''' told apart in the Completed handler.
        ''' </summary>
        Public Overloads Sub Cesije_PrintAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Cesije_PrintAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate is created on the first call and kept in its field, so later calls reuse
        ''' the same instances instead of allocating new ones. The array {Firma, ID} must keep this
        ''' order, because OnBeginCesije_Print reads Firma from index 0 and ID from index 1;
        ''' swapping them would send Firma into the Integer conversion.
        ''' </summary>
        Public Overloads Sub Cesije_PrintAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCesije_PrintDelegate Is Nothing) Then
                Me.onBeginCesije_PrintDelegate = AddressOf Me.OnBeginCesije_Print
            End If
            If (Me.onEndCesije_PrintDelegate Is Nothing) Then
                Me.onEndCesije_PrintDelegate = AddressOf Me.OnEndCesije_Print
            End If
            If (Me.onCesije_PrintCompletedDelegate Is Nothing) Then
                Me.onCesije_PrintCompletedDelegate = AddressOf Me.OnCesije_PrintCompleted
            End If
            ' Returns at once; the DataSet, or the error, reaches the caller only through the
            ' Cesije_PrintCompleted event.
            MyBase.InvokeAsync(Me.onBeginCesije_PrintDelegate, New Object() {Firma, ID}, Me.onEndCesije_PrintDelegate, Me.onCesije_PrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: the calling thread waits on the channel until the service returns the
        ''' DataSet or a fault is thrown.
        ''' </summary>
        Public Function Cesije_Load(ByVal Firma As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Cesije_Load
            Return MyBase.Channel.Cesije_Load(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Starts Cesije_Load without blocking; callback fires when the reply arrives, and
        ''' asyncState is handed back on the IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCesije_Load(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginCesije_Load
            Return MyBase.Channel.BeginCesije_Load(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called with the IAsyncResult from BeginCesije_Load to get the DataSet; a service
        ''' error is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCesije_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndCesije_Load
            Return MyBase.Channel.EndCesije_Load(result)
        End Function
        
        ''' <summary>
        ''' Reads the {Firma, ID} array built by Cesije_LoadAsync by position, converting index 0 to
        ''' String and unboxing index 1 to Integer.
        ''' </summary>
        Private Function OnBeginCesije_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCesije_Load(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the loaded DataSet alone into the results array, so the Completed event args find
        ''' it at index 0.
        ''' </summary>
        Private Function OnEndCesije_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCesije_Load(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Cesije_LoadCompleted only when a handler is attached; the event args receive the
        ''' results array, error, cancel flag and userState unchanged.
        ''' </summary>
        Private Sub OnCesije_LoadCompleted(ByVal state As Object)
            If (Not (Me.Cesije_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Cesije_LoadCompleted(Me, New Cesije_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the load with no userState, which is enough when only one Cesije_Load call is
        ''' pending at a time.
        ''' </summary>
        Public Overloads Sub Cesije_LoadAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Cesije_LoadAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other XAsync methods, with Firma at index 0 and ID at
        ''' index 1 in the argument array.
        ''' </summary>
        Public Overloads Sub Cesije_LoadAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCesije_LoadDelegate Is Nothing) Then
                Me.onBeginCesije_LoadDelegate = AddressOf Me.OnBeginCesije_Load
            End If
            If (Me.onEndCesije_LoadDelegate Is Nothing) Then
                Me.onEndCesije_LoadDelegate = AddressOf Me.OnEndCesije_Load
            End If
            If (Me.onCesije_LoadCompletedDelegate Is Nothing) Then
                Me.onCesije_LoadCompletedDelegate = AddressOf Me.OnCesije_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCesije_LoadDelegate, New Object() {Firma, ID}, Me.onEndCesije_LoadDelegate, Me.onCesije_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Cesije_Knjizi: all six arguments go to the service by position and its String
        ''' reply is returned as is. DatNalog travels as a String, so its text format is whatever
        ''' the caller builds.
        ''' </summary>
        Public Function Cesije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String) As String Implements LineWin.CloudGK.ICloudGK.Cesije_Knjizi
            Return MyBase.Channel.Cesije_Knjizi(Firma, ID, VN, Nalog, DatNalog, Opis)
        End Function
        
        ''' <summary>
        ''' Starts Cesije_Knjizi with the same six arguments in the same order as the blocking form,
        ''' followed by callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCesije_Knjizi(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginCesije_Knjizi
            Return MyBase.Channel.BeginCesije_Knjizi(Firma, ID, VN, Nalog, DatNalog, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's String reply for the matching BeginCesije_Knjizi call, or throws
        ''' the service's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCesije_Knjizi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndCesije_Knjizi
            Return MyBase.Channel.EndCesije_Knjizi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six-element array from Cesije_KnjiziAsync. For example, {"A", 7, VN, Nalog,
        ''' DatNalog, Opis} yields Firma "A" and ID 7 from the boxed Integer, and indexes 2 to 5
        ''' become the four String arguments in that order.
        ''' </summary>
        Private Function OnBeginCesije_Knjizi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim VN As String = CType(inValues(2),String)
            Dim Nalog As String = CType(inValues(3),String)
            Dim DatNalog As String = CType(inValues(4),String)
            Dim Opis As String = CType(inValues(5),String)
            Return Me.BeginCesije_Knjizi(Firma, ID, VN, Nalog, DatNalog, Opis, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply is boxed into a one-element array; a Nothing reply still gives an array
        ''' of length 1 with Nothing at index 0.
        ''' </summary>
        Private Function OnEndCesije_Knjizi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCesije_Knjizi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Cesije_KnjiziCompleted only when a handler is attached, handing over the results
        ''' array together with error, cancel flag and userState.
        ''' </summary>
        Private Sub OnCesije_KnjiziCompleted(ByVal state As Object)
            If (Not (Me.Cesije_KnjiziCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Cesije_KnjiziCompleted(Me, New Cesije_KnjiziCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the full overload with userState Nothing.
        ''' </summary>
        Public Overloads Sub Cesije_KnjiziAsync(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String)
            Me.Cesije_KnjiziAsync(Firma, ID, VN, Nalog, DatNalog, Opis, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array must list Firma, ID, VN, Nalog, DatNalog, Opis in exactly the order
        ''' OnBeginCesije_Knjizi reads indexes 0 to 5; moving one entry shifts every later argument
        ''' to the wrong parameter.
        ''' </summary>
        Public Overloads Sub Cesije_KnjiziAsync(ByVal Firma As String, ByVal ID As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal Opis As String, ByVal userState As Object)
            If (Me.onBeginCesije_KnjiziDelegate Is Nothing) Then
                Me.onBeginCesije_KnjiziDelegate = AddressOf Me.OnBeginCesije_Knjizi
            End If
            If (Me.onEndCesije_KnjiziDelegate Is Nothing) Then
                Me.onEndCesije_KnjiziDelegate = AddressOf Me.OnEndCesije_Knjizi
            End If
            If (Me.onCesije_KnjiziCompletedDelegate Is Nothing) Then
                Me.onCesije_KnjiziCompletedDelegate = AddressOf Me.OnCesije_KnjiziCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCesije_KnjiziDelegate, New Object() {Firma, ID, VN, Nalog, DatNalog, Opis}, Me.onEndCesije_KnjiziDelegate, Me.onCesije_KnjiziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Kompenzacije_Grid; Godina_0AsAll is passed to the service unchanged, so any
        ''' special value is handled on the service side.
        ''' </summary>
        Public Function Kompenzacije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Kompenzacije_Grid
            Return MyBase.Channel.Kompenzacije_Grid(Firma, Godina_0AsAll)
        End Function
        
        ''' <summary>
        ''' Asynchronous start of Kompenzacije_Grid; pair it with EndKompenzacije_Grid on the same
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacije_Grid(ByVal Firma As String, ByVal Godina_0AsAll As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacije_Grid
            Return MyBase.Channel.BeginKompenzacije_Grid(Firma, Godina_0AsAll, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Yields the grid DataSet for the matching BeginKompenzacije_Grid call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacije_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKompenzacije_Grid
            Return MyBase.Channel.EndKompenzacije_Grid(result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds the boxed Godina_0AsAll and is unboxed back to Integer, so a value of 0
        ''' arrives at the service as 0.
        ''' </summary>
        Private Function OnBeginKompenzacije_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Godina_0AsAll As Integer = CType(inValues(1),Integer)
            Return Me.BeginKompenzacije_Grid(Firma, Godina_0AsAll, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the grid DataSet as the only element of the results array.
        ''' </summary>
        Private Function OnEndKompenzacije_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKompenzacije_Grid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Dropped silently when no handler is attached to Kompenzacije_GridCompleted.
        ''' </summary>
        Private Sub OnKompenzacije_GridCompleted(ByVal state As Object)
            If (Not (Me.Kompenzacije_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kompenzacije_GridCompleted(Me, New Kompenzacije_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No userState, so handlers cannot tell this call apart from other pending
        ''' Kompenzacije_Grid calls.
        ''' </summary>
        Public Overloads Sub Kompenzacije_GridAsync(ByVal Firma As String, ByVal Godina_0AsAll As Integer)
            Me.Kompenzacije_GridAsync(Firma, Godina_0AsAll, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy creation of the three delegate fields; they are shared by every
        ''' Kompenzacije_GridAsync call on this client instance.
        ''' </summary>
        Public Overloads Sub Kompenzacije_GridAsync(ByVal Firma As String, ByVal Godina_0AsAll As Integer, ByVal userState As Object)
            If (Me.onBeginKompenzacije_GridDelegate Is Nothing) Then
                Me.onBeginKompenzacije_GridDelegate = AddressOf Me.OnBeginKompenzacije_Grid
            End If
            If (Me.onEndKompenzacije_GridDelegate Is Nothing) Then
                Me.onEndKompenzacije_GridDelegate = AddressOf Me.OnEndKompenzacije_Grid
            End If
            If (Me.onKompenzacije_GridCompletedDelegate Is Nothing) Then
                Me.onKompenzacije_GridCompletedDelegate = AddressOf Me.OnKompenzacije_GridCompleted
            End If
            ' Builds {Firma, Godina_0AsAll} in the order OnBeginKompenzacije_Grid reads it.
            MyBase.InvokeAsync(Me.onBeginKompenzacije_GridDelegate, New Object() {Firma, Godina_0AsAll}, Me.onEndKompenzacije_GridDelegate, Me.onKompenzacije_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The first parameter is named FirmaID here but is still a String, sent in the same
        ''' position that Firma takes in the other operations.
        ''' </summary>
        Public Function Kompenzacije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Kompenzacije_KnjizenjeGrid
            Return MyBase.Channel.Kompenzacije_KnjizenjeGrid(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Starts Kompenzacije_KnjizenjeGrid with FirmaID and ID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacije_KnjizenjeGrid(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacije_KnjizenjeGrid
            Return MyBase.Channel.BeginKompenzacije_KnjizenjeGrid(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacije_KnjizenjeGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKompenzacije_KnjizenjeGrid
            Return MyBase.Channel.EndKompenzacije_KnjizenjeGrid(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ID from index 1 of the array built by
        ''' Kompenzacije_KnjizenjeGridAsync.
        ''' </summary>
        Private Function OnBeginKompenzacije_KnjizenjeGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginKompenzacije_KnjizenjeGrid(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element results array holding the DataSet.
        ''' </summary>
        Private Function OnEndKompenzacije_KnjizenjeGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKompenzacije_KnjizenjeGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Passes the results on only when Kompenzacije_KnjizenjeGridCompleted has a handler.
        ''' </summary>
        Private Sub OnKompenzacije_KnjizenjeGridCompleted(ByVal state As Object)
            If (Not (Me.Kompenzacije_KnjizenjeGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kompenzacije_KnjizenjeGridCompleted(Me, New Kompenzacije_KnjizenjeGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Kompenzacije_KnjizenjeGridAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Kompenzacije_KnjizenjeGridAsync(FirmaID, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the delegates, then queues the call with {FirmaID, ID}.
        ''' </summary>
        Public Overloads Sub Kompenzacije_KnjizenjeGridAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginKompenzacije_KnjizenjeGridDelegate Is Nothing) Then
                Me.onBeginKompenzacije_KnjizenjeGridDelegate = AddressOf Me.OnBeginKompenzacije_KnjizenjeGrid
            End If
            If (Me.onEndKompenzacije_KnjizenjeGridDelegate Is Nothing) Then
                Me.onEndKompenzacije_KnjizenjeGridDelegate = AddressOf Me.OnEndKompenzacije_KnjizenjeGrid
            End If
            If (Me.onKompenzacije_KnjizenjeGridCompletedDelegate Is Nothing) Then
                Me.onKompenzacije_KnjizenjeGridCompletedDelegate = AddressOf Me.OnKompenzacije_KnjizenjeGridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKompenzacije_KnjizenjeGridDelegate, New Object() {FirmaID, ID}, Me.onEndKompenzacije_KnjizenjeGridDelegate, Me.onKompenzacije_KnjizenjeGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Kompenzacije_Brisi has no return value; a normal return means the channel call finished
        ''' without a fault.
        ''' </summary>
        Public Sub Kompenzacije_Brisi(ByVal Firma As String, ByVal ID As Integer) Implements LineWin.CloudGK.ICloudGK.Kompenzacije_Brisi
            MyBase.Channel.Kompenzacije_Brisi(Firma, ID)
        End Sub
        
        ''' <summary>
        ''' Starts Kompenzacije_Brisi; the only outcome to collect later is whether
        ''' EndKompenzacije_Brisi throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacije_Brisi(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacije_Brisi
            Return MyBase.Channel.BeginKompenzacije_Brisi(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and surfaces a service error as an exception; nothing is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndKompenzacije_Brisi(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndKompenzacije_Brisi
            MyBase.Channel.EndKompenzacije_Brisi(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks {Firma, ID} from Kompenzacije_BrisiAsync.
        ''' </summary>
        Private Function OnBeginKompenzacije_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginKompenzacije_Brisi(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no result to report, this returns Nothing instead of an array, so e.Results is
        ''' Nothing for this operation.
        ''' </summary>
        Private Function OnEndKompenzacije_Brisi(ByVal result As System.IAsyncResult) As Object()
            Me.EndKompenzacije_Brisi(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Because e.Results is Nothing here, the event uses plain AsyncCompletedEventArgs carrying
        ''' only error, cancel flag and userState, and has no result to read.
        ''' </summary>
        Private Sub OnKompenzacije_BrisiCompleted(ByVal state As Object)
            If (Not (Me.Kompenzacije_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kompenzacije_BrisiCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Kompenzacije_BrisiAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Kompenzacije_BrisiAsync(Firma, ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same delegate caching; the completion callback is the one that raises
        ''' AsyncCompletedEventArgs without results.
        ''' </summary>
        Public Overloads Sub Kompenzacije_BrisiAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginKompenzacije_BrisiDelegate Is Nothing) Then
                Me.onBeginKompenzacije_BrisiDelegate = AddressOf Me.OnBeginKompenzacije_Brisi
            End If
            If (Me.onEndKompenzacije_BrisiDelegate Is Nothing) Then
                Me.onEndKompenzacije_BrisiDelegate = AddressOf Me.OnEndKompenzacije_Brisi
            End If
            If (Me.onKompenzacije_BrisiCompletedDelegate Is Nothing) Then
                Me.onKompenzacije_BrisiCompletedDelegate = AddressOf Me.OnKompenzacije_BrisiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKompenzacije_BrisiDelegate, New Object() {Firma, ID}, Me.onEndKompenzacije_BrisiDelegate, Me.onKompenzacije_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef: besides the DataSet, the channel call can write a message back into
        ''' the caller's variable.
        ''' </summary>
        Public Function Kompenzacije_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Kompenzacije_Load
            Return MyBase.Channel.Kompenzacije_Load(Firma, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef on Begin, but the message the service returns is delivered only when
        ''' EndKompenzacije_Load fills its own sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacije_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacije_Load
            Return MyBase.Channel.BeginKompenzacije_Load(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes first and result second, so the returned message is written into the
        ''' caller's variable as the DataSet is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacije_Load(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKompenzacije_Load
            Return MyBase.Channel.EndKompenzacije_Load(sMessage, result)
        End Function
        
        ''' <summary>
        ''' sMessage from index 2 is copied into a local before Begin; anything Begin writes back
        ''' through the ByRef lands in that local and is discarded, because the reply message is
        ''' read in OnEndKompenzacije_Load.
        ''' </summary>
        Private Function OnBeginKompenzacije_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginKompenzacije_Load(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' GetDefaultValueForInitialization(Of String) gives sMessage its default value, Nothing,
        ''' and EndKompenzacije_Load then overwrites it through the ByRef. The array is {sMessage,
        ''' retVal}: message at index 0 and DataSet at index 1, unlike the one-element arrays of the
        ''' other operations, so readers of e.Results must use these positions.
        ''' </summary>
        Private Function OnEndKompenzacije_Load(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKompenzacije_Load(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Passes the two-element results array, message first, to
        ''' Kompenzacije_LoadCompletedEventArgs when a handler is attached.
        ''' </summary>
        Private Sub OnKompenzacije_LoadCompleted(ByVal state As Object)
            If (Not (Me.Kompenzacije_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kompenzacije_LoadCompleted(Me, New Kompenzacije_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here sMessage is ByVal: the async form can send a message, but the returned one appears
        ''' only inside the Completed event's results.
        ''' </summary>
        Public Overloads Sub Kompenzacije_LoadAsync(ByVal Firma As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Kompenzacije_LoadAsync(Firma, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array {Firma, ID, sMessage} must match indexes 0 to 2 in OnBeginKompenzacije_Load.
        ''' </summary>
        Public Overloads Sub Kompenzacije_LoadAsync(ByVal Firma As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKompenzacije_LoadDelegate Is Nothing) Then
                Me.onBeginKompenzacije_LoadDelegate = AddressOf Me.OnBeginKompenzacije_Load
            End If
            If (Me.onEndKompenzacije_LoadDelegate Is Nothing) Then
                Me.onEndKompenzacije_LoadDelegate = AddressOf Me.OnEndKompenzacije_Load
            End If
            If (Me.onKompenzacije_LoadCompletedDelegate Is Nothing) Then
                Me.onKompenzacije_LoadCompletedDelegate = AddressOf Me.OnKompenzacije_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKompenzacije_LoadDelegate, New Object() {Firma, ID, sMessage}, Me.onEndKompenzacije_LoadDelegate, Me.onKompenzacije_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Kompenzacije_PartnerRacuni; as with Kompenzacije_Load, the ByRef sMessage may
        ''' be rewritten by the service alongside the returned DataSet.
        ''' </summary>
        Public Function Kompenzacije_PartnerRacuni(ByVal Firma As String, ByVal Partner As String, ByVal isNew As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Kompenzacije_PartnerRacuni
            Return MyBase.Channel.Kompenzacije_PartnerRacuni(Firma, Partner, isNew, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin form; the returned message becomes available only from the End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacije_PartnerRacuni(ByVal Firma As String, ByVal Partner As String, ByVal isNew As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacije_PartnerRacuni
            Return MyBase.Channel.BeginKompenzacije_PartnerRacuni(Firma, Partner, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills sMessage by reference and returns the DataSet for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacije_PartnerRacuni(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKompenzacije_PartnerRacuni
            Return MyBase.Channel.EndKompenzacije_PartnerRacuni(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Four positions: Firma, Partner, isNew (unboxed to Boolean) and sMessage, matching the
        ''' array built in Kompenzacije_PartnerRacuniAsync.
        ''' </summary>
        Private Function OnBeginKompenzacije_PartnerRacuni(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim isNew As Boolean = CType(inValues(2),Boolean)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginKompenzacije_PartnerRacuni(Firma, Partner, isNew, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Starts sMessage at Nothing, lets the End call fill it, and returns {sMessage, retVal}
        ''' with the message at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndKompenzacije_PartnerRacuni(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKompenzacije_PartnerRacuni(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Hands the two-element results array to Kompenzacije_PartnerRacuniCompletedEventArgs only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnKompenzacije_PartnerRacuniCompleted(ByVal state As Object)
            If (Not (Me.Kompenzacije_PartnerRacuniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kompenzacije_PartnerRacuniCompleted(Me, New Kompenzacije_PartnerRacuniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing; sMessage is sent by value, and the reply message comes
        ''' back only through the event.
        ''' </summary>
        Public Overloads Sub Kompenzacije_PartnerRacuniAsync(ByVal Firma As String, ByVal Partner As String, ByVal isNew As Boolean, ByVal sMessage As String)
            Me.Kompenzacije_PartnerRacuniAsync(Firma, Partner, isNew, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Order {Firma, Partner, isNew, sMessage} is what OnBeginKompenzacije_PartnerRacuni reads
        ''' back by index.
        ''' </summary>
        Public Overloads Sub Kompenzacije_PartnerRacuniAsync(ByVal Firma As String, ByVal Partner As String, ByVal isNew As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKompenzacije_PartnerRacuniDelegate Is Nothing) Then
                Me.onBeginKompenzacije_PartnerRacuniDelegate = AddressOf Me.OnBeginKompenzacije_PartnerRacuni
            End If
            If (Me.onEndKompenzacije_PartnerRacuniDelegate Is Nothing) Then
                Me.onEndKompenzacije_PartnerRacuniDelegate = AddressOf Me.OnEndKompenzacije_PartnerRacuni
            End If
            If (Me.onKompenzacije_PartnerRacuniCompletedDelegate Is Nothing) Then
                Me.onKompenzacije_PartnerRacuniCompletedDelegate = AddressOf Me.OnKompenzacije_PartnerRacuniCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKompenzacije_PartnerRacuniDelegate, New Object() {Firma, Partner, isNew, sMessage}, Me.onEndKompenzacije_PartnerRacuniDelegate, Me.onKompenzacije_PartnerRacuniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking Kompenzacije_Snimi with ten arguments in a fixed order; Iznos stays a Decimal
        ''' and Datum a Date on the way to the channel, and the service's Integer reply is returned.
        ''' </summary>
        Public Function Kompenzacije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Partner As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal IsNew As Boolean, ByVal Napomena As String) As Integer Implements LineWin.CloudGK.ICloudGK.Kompenzacije_Snimi
            Return MyBase.Channel.Kompenzacije_Snimi(Firma, ID, Partner, Niz1, Niz2, Iznos, Broj, Datum, IsNew, Napomena)
        End Function
        
        ''' <summary>
        ''' Begin form with the same ten arguments followed by callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKompenzacije_Snimi(ByVal Firma As String, ByVal ID As Integer, ByVal Partner As String, ByVal Niz1 As String, ByVal Niz2 As String, ByVal Iznos As Decimal, ByVal Broj As String, ByVal Datum As Date, ByVal IsNew As Boolean, ByVal Napomena As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKompenzacije_Snimi
            Return MyBase.Channel.BeginKompenzacije_Snimi(Firma, ID, Partner, Niz1, Niz2, Iznos, Broj, Datum, IsNew, Napomena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Integer reply for the matching BeginKompenzacije_Snimi call, or throws the
        ''' service's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKompenzacije_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudGK.ICloudGK.EndKompenzacije_Snimi
            Return MyBase.Channel.EndKompenzacije_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks ten positions. The value types are unboxed by index: ID at 1 to Integer, Iznos
        ''' at 5 to Decimal, Datum at 7 to Date and IsNew at 8 to Boolean, so any array fed to this
        ''' delegate must keep that exact layout.
        ''' </summary>
        Private Function OnBeginKompenzacije_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim Partner As String = CType(inValues(2),String)
            Dim Niz1 As String = CType(inValues(3),String)
            Dim Niz2 As String = CType(inValues(4),String)
            Dim Iznos As Decimal = CType(inValues(5),Decimal)
            Dim Broj As String = CType(inValues(6),String)
            Dim Datum As Date = CType(inValues(7),Date)
            Dim IsNew As Boolean = CType(inValues(8),Boolean)
            Dim Napomena As String = CType(inValues(9),String)
            Return Me.BeginKompenzacije_Snimi(Firma, ID, Partner, Niz1, Niz2, Iznos, Broj, Datum, IsNew, Napomena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Integer reply is boxed as the only element of the results array, so a reply of 0
        ''' still yields an array of length 1.
        ''' </summary>
        Private Function OnEndKompenzacije_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndKompenzacije_Snimi(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
