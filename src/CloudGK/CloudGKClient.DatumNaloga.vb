' Exposes a group of ICloudGK service operations to client code in three forms: a blocking call, a
' Begin/End pair, and an event-based XAsync method with a matching XCompleted event. The blocking
' and Begin/End methods pass their arguments straight to the ClientBase channel. The event path
' packs arguments into an Object array that OnBeginX unpacks by position and hands to BeginX.
' OnEndX calls EndX and packs the out-parameters, then the return value, into a new array, and
' OnXCompleted wraps that array in typed event args and raises the event. Pack and unpack agree
' only by array index, so any parameter change must be made in XAsync, OnBeginX, OnEndX and the
' event args together.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Marked Advanced so IntelliSense hides the Begin/End pair by default and points callers
        ''' at the blocking call and the XAsync/event pair instead.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginGetZadnjiNalog(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal gUserGodina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGetZadnjiNalog
            ' sMessage is ByRef only to fit the contract's shape. Its current value goes to the
            ' channel as input, and the updated text comes back through EndGetZadnjiNalog, not
            ' through this call.
            Return MyBase.Channel.BeginGetZadnjiNalog(Firma, vrstaNaloga, gUserGodina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be called once with the IAsyncResult that BeginGetZadnjiNalog returned. It blocks
        ''' until the reply arrives, writes the returned message into sMessage and rethrows any
        ''' communication or fault exception from the call.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndGetZadnjiNalog(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGetZadnjiNalog
            Return MyBase.Channel.EndGetZadnjiNalog(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. The indices 0 to 3 must match the order of the array
        ''' built in GetZadnjiNalogAsync, which is Firma, vrstaNaloga, gUserGodina, sMessage. A
        ''' shift in either place would cast the wrong value or throw InvalidCastException.
        ''' </summary>
        Private Function OnBeginGetZadnjiNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim vrstaNaloga As String = CType(inValues(1),String)
            Dim gUserGodina As Integer = CType(inValues(2),Integer)
            ' sMessage is a local here, so anything BeginGetZadnjiNalog writes back through ByRef
            ' is discarded. The service's message only reaches the caller through
            ' OnEndGetZadnjiNalog.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginGetZadnjiNalog(Firma, vrstaNaloga, gUserGodina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. The array it returns becomes e.Results in the completed
        ''' callback.
        ''' </summary>
        Private Function OnEndGetZadnjiNalog(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the type's default, here Nothing. It only
            ' fills the ByRef slot before EndGetZadnjiNalog overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndGetZadnjiNalog(sMessage, result)
            ' The order is out-parameters first and the return value last, so Results(0) is the
            ' message and Results(1) is the string the operation returned. The typed event args
            ' read the values by these positions.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completed delegate. ClientBase.InvokeAsync calls it with an
        ''' InvokeAsyncCompletedEventArgs once the End delegate has run or the call has failed.
        ''' </summary>
        Private Sub OnGetZadnjiNalogCompleted(ByVal state As Object)
            ' GetZadnjiNalogCompletedEvent is the backing field VB creates for the event. Checking
            ' it skips the cast and the args allocation when no handler is attached.
            If (Not (Me.GetZadnjiNalogCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always hands this delegate its own
                ' InvokeAsyncCompletedEventArgs as the state.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and the caller's userState unchanged into the
                ' typed args. When the call failed, Error carries the exception and Results is not
                ' the array from OnEndGetZadnjiNalog.
                RaiseEvent GetZadnjiNalogCompleted(Me, New LineWin.CloudGK.GetZadnjiNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Handlers therefore cannot tell
        ''' overlapping calls apart by their state.
        ''' </summary>
        Public Overloads Sub GetZadnjiNalogAsync(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal gUserGodina As Integer, ByVal sMessage As String)
            Me.GetZadnjiNalogAsync(Firma, vrstaNaloga, gUserGodina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, so the caller's variable is never updated. The reply message
        ''' arrives only in the GetZadnjiNalogCompleted event args.
        ''' </summary>
        Public Overloads Sub GetZadnjiNalogAsync(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal gUserGodina As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on first use and cached in fields, so later calls
            ' reuse the same instances instead of allocating new ones each time.
            If (Me.onBeginGetZadnjiNalogDelegate Is Nothing) Then
                Me.onBeginGetZadnjiNalogDelegate = AddressOf Me.OnBeginGetZadnjiNalog
            End If
            If (Me.onEndGetZadnjiNalogDelegate Is Nothing) Then
                Me.onEndGetZadnjiNalogDelegate = AddressOf Me.OnEndGetZadnjiNalog
            End If
            If (Me.onGetZadnjiNalogCompletedDelegate Is Nothing) Then
                Me.onGetZadnjiNalogCompletedDelegate = AddressOf Me.OnGetZadnjiNalogCompleted
            End If
            ' InvokeAsync runs the begin delegate with this array, calls the end delegate when the
            ' reply arrives, and then posts the completed delegate through the async operation it
            ' creates, together with userState.
            MyBase.InvokeAsync(Me.onBeginGetZadnjiNalogDelegate, New Object() {Firma, vrstaNaloga, gUserGodina, sMessage}, Me.onEndGetZadnjiNalogDelegate, Me.onGetZadnjiNalogCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's DataTable for the given stavkaID. sMessage is
        ''' sent to the service and replaced with whatever text the service returns.
        ''' </summary>
        Public Function LoadStavku(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String) As System.Data.DataTable Implements LineWin.CloudGK.ICloudGK.LoadStavku
            Return MyBase.Channel.LoadStavku(Firma, stavkaID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts LoadStavku without blocking. The caller owns the returned IAsyncResult and must
        ''' pass it to EndLoadStavku to get the table.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadStavku(ByVal Firma As String, ByVal stavkaID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginLoadStavku
            Return MyBase.Channel.BeginLoadStavku(Firma, stavkaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply arrives, then fills sMessage and returns the DataTable.
        ''' Exceptions from the call surface here rather than in BeginLoadStavku.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndLoadStavku(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataTable Implements LineWin.CloudGK.ICloudGK.EndLoadStavku
            Return MyBase.Channel.EndLoadStavku(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the three values that LoadStavkuAsync packs, Firma at 0, stavkaID at 1 and
        ''' sMessage at 2. stavkaID comes back out of a boxed Integer.
        ''' </summary>
        Private Function OnBeginLoadStavku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim stavkaID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginLoadStavku(Firma, stavkaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gets the ByRef message and the table from EndLoadStavku and packs them for e.Results.
        ''' </summary>
        Private Function OnEndLoadStavku(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndLoadStavku(sMessage, result)
            ' Results(0) is the message and Results(1) is the DataTable, which may be Nothing if
            ' the service returned none.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises LoadStavkuCompleted only if a handler is attached. The event args come straight
        ''' from the state object that InvokeAsync supplies.
        ''' </summary>
        Private Sub OnLoadStavkuCompleted(ByVal state As Object)
            If (Not (Me.LoadStavkuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadStavkuCompleted(Me, New LineWin.CloudGK.LoadStavkuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub LoadStavkuAsync(ByVal Firma As String, ByVal stavkaID As Integer, ByVal sMessage As String)
            Me.LoadStavkuAsync(Firma, stavkaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order Firma, stavkaID, sMessage is the contract that OnBeginLoadStavku reads
        ''' by index.
        ''' </summary>
        Public Overloads Sub LoadStavkuAsync(ByVal Firma As String, ByVal stavkaID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginLoadStavkuDelegate Is Nothing) Then
                Me.onBeginLoadStavkuDelegate = AddressOf Me.OnBeginLoadStavku
            End If
            If (Me.onEndLoadStavkuDelegate Is Nothing) Then
                Me.onEndLoadStavkuDelegate = AddressOf Me.OnEndLoadStavku
            End If
            If (Me.onLoadStavkuCompletedDelegate Is Nothing) Then
                Me.onLoadStavkuCompletedDelegate = AddressOf Me.OnLoadStavkuCompleted
            End If
            ' The Integer stavkaID is boxed into the Object array here and unboxed again in
            ' OnBeginLoadStavku.
            MyBase.InvokeAsync(Me.onBeginLoadStavkuDelegate, New Object() {Firma, stavkaID, sMessage}, Me.onEndLoadStavkuDelegate, Me.onLoadStavkuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's Boolean for the given document, year and
        ''' control date. Any explanatory text comes back in sMessage.
        ''' </summary>
        Public Function ProvjeraDatumaNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.ProvjeraDatumaNaloga
            Return MyBase.Channel.ProvjeraDatumaNaloga(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage)
        End Function
        
        ''' <summary>
        ''' GODINA is a Short, so callers holding an Integer year must narrow it, which Option
        ''' Strict makes explicit.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjeraDatumaNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginProvjeraDatumaNaloga
            Return MyBase.Channel.BeginProvjeraDatumaNaloga(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndProvjeraDatumaNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndProvjeraDatumaNaloga
            Return MyBase.Channel.EndProvjeraDatumaNaloga(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six positional values in the same order as the array in ProvjeraDatumaNalogaAsync:
        ''' Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage.
        ''' </summary>
        Private Function OnBeginProvjeraDatumaNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            ' CType unboxes the Short that ProvjeraDatumaNalogaAsync stored. The stored value is
            ' already a Short, so no range check is needed.
            Dim GODINA As Short = CType(inValues(3),Short)
            Dim kontrolniDatum As Date = CType(inValues(4),Date)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginProvjeraDatumaNaloga(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A failed check still reaches here as an ordinary False result. Only exceptions from
        ''' EndProvjeraDatumaNaloga end up in e.Error instead.
        ''' </summary>
        Private Function OnEndProvjeraDatumaNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Boolean = Me.EndProvjeraDatumaNaloga(sMessage, result)
            ' For a call that returns False with a message, Results is {message, False}, so index
            ' 0 holds the text and index 1 holds the Boolean.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other completed handlers: no handler means no cast and no event.
        ''' </summary>
        Private Sub OnProvjeraDatumaNalogaCompleted(ByVal state As Object)
            If (Not (Me.ProvjeraDatumaNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProvjeraDatumaNalogaCompleted(Me, New LineWin.CloudGK.ProvjeraDatumaNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ProvjeraDatumaNalogaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByVal sMessage As String)
            Me.ProvjeraDatumaNalogaAsync(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the same six-value array that OnBeginProvjeraDatumaNaloga unpacks. Adding a
        ''' parameter means changing both sides and the index of sMessage.
        ''' </summary>
        Public Overloads Sub ProvjeraDatumaNalogaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginProvjeraDatumaNalogaDelegate Is Nothing) Then
                Me.onBeginProvjeraDatumaNalogaDelegate = AddressOf Me.OnBeginProvjeraDatumaNaloga
            End If
            If (Me.onEndProvjeraDatumaNalogaDelegate Is Nothing) Then
                Me.onEndProvjeraDatumaNalogaDelegate = AddressOf Me.OnEndProvjeraDatumaNaloga
            End If
            If (Me.onProvjeraDatumaNalogaCompletedDelegate Is Nothing) Then
                Me.onProvjeraDatumaNalogaCompletedDelegate = AddressOf Me.OnProvjeraDatumaNalogaCompleted
            End If
            ' kontrolniDatum is a Date value and GODINA a Short, and both are boxed into the
            ' Object array here.
            MyBase.InvokeAsync(Me.onBeginProvjeraDatumaNalogaDelegate, New Object() {Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage}, Me.onEndProvjeraDatumaNalogaDelegate, Me.onProvjeraDatumaNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same inputs as ProvjeraDatumaNaloga, but it returns the service's
        ''' string result instead of a Boolean. The reply text again comes back in sMessage.
        ''' </summary>
        Public Function PromjeniDatumNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String) As String Implements LineWin.CloudGK.ICloudGK.PromjeniDatumNaloga
            Return MyBase.Channel.PromjeniDatumNaloga(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The IAsyncResult must later go to
        ''' EndPromjeniDatumNaloga.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPromjeniDatumNaloga(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPromjeniDatumNaloga
            Return MyBase.Channel.BeginPromjeniDatumNaloga(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPromjeniDatumNaloga(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndPromjeniDatumNaloga
            Return MyBase.Channel.EndPromjeniDatumNaloga(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks indices 0 to 5 exactly as for ProvjeraDatumaNaloga, because both async methods
        ''' build arrays of the same shape.
        ''' </summary>
        Private Function OnBeginPromjeniDatumNaloga(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim GODINA As Short = CType(inValues(3),Short)
            Dim kontrolniDatum As Date = CType(inValues(4),Date)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginPromjeniDatumNaloga(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results(0) is sMessage and Results(1) is the string returned by the service.
        ''' </summary>
        Private Function OnEndPromjeniDatumNaloga(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPromjeniDatumNaloga(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps e.Results, e.Error, e.Cancelled and e.UserState for PromjeniDatumNalogaCompleted
        ''' subscribers.
        ''' </summary>
        Private Sub OnPromjeniDatumNalogaCompleted(ByVal state As Object)
            If (Not (Me.PromjeniDatumNalogaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PromjeniDatumNalogaCompleted(Me, New LineWin.CloudGK.PromjeniDatumNalogaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PromjeniDatumNalogaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByVal sMessage As String)
            Me.PromjeniDatumNalogaAsync(Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the three delegates on first use, then hands the packed arguments to
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub PromjeniDatumNalogaAsync(ByVal Firma As String, ByVal VN As String, ByVal Nalog As String, ByVal GODINA As Short, ByVal kontrolniDatum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPromjeniDatumNalogaDelegate Is Nothing) Then
                Me.onBeginPromjeniDatumNalogaDelegate = AddressOf Me.OnBeginPromjeniDatumNaloga
            End If
            If (Me.onEndPromjeniDatumNalogaDelegate Is Nothing) Then
                Me.onEndPromjeniDatumNalogaDelegate = AddressOf Me.OnEndPromjeniDatumNaloga
            End If
            If (Me.onPromjeniDatumNalogaCompletedDelegate Is Nothing) Then
                Me.onPromjeniDatumNalogaCompletedDelegate = AddressOf Me.OnPromjeniDatumNalogaCompleted
            End If
            ' The array order must stay Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage to
            ' match OnBeginPromjeniDatumNaloga.
            MyBase.InvokeAsync(Me.onBeginPromjeniDatumNalogaDelegate, New Object() {Firma, VN, Nalog, GODINA, kontrolniDatum, sMessage}, Me.onEndPromjeniDatumNalogaDelegate, Me.onPromjeniDatumNalogaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with three outputs besides its string return: PrethodniSaldo,
        ''' PrethodniDatum and sMessage. All three are written through ByRef when the call returns.
        ''' </summary>
        Public Function PrethodniSaldoBlagajne(ByVal Firma As String, ByVal KontoBlagajne As String, ByVal sVN As String, ByVal sNalog As String, ByVal iGodina As Short, ByVal dtDok As Date, ByRef PrethodniSaldo As Decimal, ByRef PrethodniDatum As Date, ByRef sMessage As String) As String Implements LineWin.CloudGK.ICloudGK.PrethodniSaldoBlagajne
            Return MyBase.Channel.PrethodniSaldoBlagajne(Firma, KontoBlagajne, sVN, sNalog, iGodina, dtDok, PrethodniSaldo, PrethodniDatum, sMessage)
        End Function
        
        ''' <summary>
        ''' PrethodniSaldo and PrethodniDatum are ByRef to fit the contract. Their incoming values
        ''' go to the channel as inputs, and the results come back only through
        ''' EndPrethodniSaldoBlagajne.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPrethodniSaldoBlagajne(ByVal Firma As String, ByVal KontoBlagajne As String, ByVal sVN As String, ByVal sNalog As String, ByVal iGodina As Short, ByVal dtDok As Date, ByRef PrethodniSaldo As Decimal, ByRef PrethodniDatum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPrethodniSaldoBlagajne
            Return MyBase.Channel.BeginPrethodniSaldoBlagajne(Firma, KontoBlagajne, sVN, sNalog, iGodina, dtDok, PrethodniSaldo, PrethodniDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The out-parameters come first and the IAsyncResult last. After this returns, the
        ''' caller's PrethodniSaldo, PrethodniDatum and sMessage hold the service's values.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPrethodniSaldoBlagajne(ByRef PrethodniSaldo As Decimal, ByRef PrethodniDatum As Date, ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndPrethodniSaldoBlagajne
            Return MyBase.Channel.EndPrethodniSaldoBlagajne(PrethodniSaldo, PrethodniDatum, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Nine positional values. For example, index 4 is iGodina (Short), index 5 is dtDok
        ''' (Date), index 6 is PrethodniSaldo (Decimal) and index 8 is sMessage, matching the array
        ''' built in PrethodniSaldoBlagajneAsync.
        ''' </summary>
        Private Function OnBeginPrethodniSaldoBlagajne(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim KontoBlagajne As String = CType(inValues(1),String)
            Dim sVN As String = CType(inValues(2),String)
            Dim sNalog As String = CType(inValues(3),String)
            Dim iGodina As Short = CType(inValues(4),Short)
            Dim dtDok As Date = CType(inValues(5),Date)
            ' These incoming values only fill the ByRef slots for the Begin call. Anything written
            ' back to these locals is lost.
            Dim PrethodniSaldo As Decimal = CType(inValues(6),Decimal)
            Dim PrethodniDatum As Date = CType(inValues(7),Date)
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginPrethodniSaldoBlagajne(Firma, KontoBlagajne, sVN, sNalog, iGodina, dtDok, PrethodniSaldo, PrethodniDatum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs all three outputs plus the return value, so this array has four entries rather
        ''' than two.
        ''' </summary>
        Private Function OnEndPrethodniSaldoBlagajne(ByVal result As System.IAsyncResult) As Object()
            ' The defaults are a zero Decimal, the default Date value and Nothing. They only
            ' initialize the ByRef arguments before EndPrethodniSaldoBlagajne overwrites them.
            Dim PrethodniSaldo As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim PrethodniDatum As Date = Me.GetDefaultValueForInitialization(Of Date)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndPrethodniSaldoBlagajne(PrethodniSaldo, PrethodniDatum, sMessage, result)
            ' The order is Results(0) PrethodniSaldo, Results(1) PrethodniDatum, Results(2)
            ' sMessage and Results(3) the returned string. The event args must read these same
            ' indices.
            Return New Object() {PrethodniSaldo, PrethodniDatum, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrethodniSaldoBlagajneCompleted only when a handler is attached, passing the
        ''' four-entry Results through unchanged.
        ''' </summary>
        Private Sub OnPrethodniSaldoBlagajneCompleted(ByVal state As Object)
            If (Not (Me.PrethodniSaldoBlagajneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrethodniSaldoBlagajneCompleted(Me, New LineWin.CloudGK.PrethodniSaldoBlagajneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrethodniSaldoBlagajneAsync(ByVal Firma As String, ByVal KontoBlagajne As String, ByVal sVN As String, ByVal sNalog As String, ByVal iGodina As Short, ByVal dtDok As Date, ByVal PrethodniSaldo As Decimal, ByVal PrethodniDatum As Date, ByVal sMessage As String)
            Me.PrethodniSaldoBlagajneAsync(Firma, KontoBlagajne, sVN, sNalog, iGodina, dtDok, PrethodniSaldo, PrethodniDatum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' PrethodniSaldo and PrethodniDatum are ByVal here, so the caller's variables stay
        ''' unchanged. The new values appear in the event args.
        ''' </summary>
        Public Overloads Sub PrethodniSaldoBlagajneAsync(ByVal Firma As String, ByVal KontoBlagajne As String, ByVal sVN As String, ByVal sNalog As String, ByVal iGodina As Short, ByVal dtDok As Date, ByVal PrethodniSaldo As Decimal, ByVal PrethodniDatum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPrethodniSaldoBlagajneDelegate Is Nothing) Then
                Me.onBeginPrethodniSaldoBlagajneDelegate = AddressOf Me.OnBeginPrethodniSaldoBlagajne
            End If
            If (Me.onEndPrethodniSaldoBlagajneDelegate Is Nothing) Then
                Me.onEndPrethodniSaldoBlagajneDelegate = AddressOf Me.OnEndPrethodniSaldoBlagajne
            End If
            If (Me.onPrethodniSaldoBlagajneCompletedDelegate Is Nothing) Then
                Me.onPrethodniSaldoBlagajneCompletedDelegate = AddressOf Me.OnPrethodniSaldoBlagajneCompleted
            End If
            ' Nine values, whose positions must line up with the reads in
            ' OnBeginPrethodniSaldoBlagajne.
            MyBase.InvokeAsync(Me.onBeginPrethodniSaldoBlagajneDelegate, New Object() {Firma, KontoBlagajne, sVN, sNalog, iGodina, dtDok, PrethodniSaldo, PrethodniDatum, sMessage}, Me.onEndPrethodniSaldoBlagajneDelegate, Me.onPrethodniSaldoBlagajneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The only operation here without a ByRef message, so its whole result is the returned
        ''' string.
        ''' </summary>
        Public Function UpdateFlagRashod(ByVal Firma As String, ByVal Sifra As String, ByVal Rashod As Short) As String Implements LineWin.CloudGK.ICloudGK.UpdateFlagRashod
            Return MyBase.Channel.UpdateFlagRashod(Firma, Sifra, Rashod)
        End Function
        
        ''' <summary>
        ''' No ByRef arguments, so only the three inputs, the callback and the state go to the
        ''' channel.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginUpdateFlagRashod(ByVal Firma As String, ByVal Sifra As String, ByVal Rashod As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginUpdateFlagRashod
            Return MyBase.Channel.BeginUpdateFlagRashod(Firma, Sifra, Rashod, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes just the IAsyncResult, because there are no out-parameters to fill.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndUpdateFlagRashod(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndUpdateFlagRashod
            Return MyBase.Channel.EndUpdateFlagRashod(result)
        End Function
        
        ''' <summary>
        ''' Three values, with Rashod at index 2 unboxed as a Short.
        ''' </summary>
        Private Function OnBeginUpdateFlagRashod(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Rashod As Short = CType(inValues(2),Short)
            Return Me.BeginUpdateFlagRashod(Firma, Sifra, Rashod, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No out-parameters, so the returned array has a single entry.
        ''' </summary>
        Private Function OnEndUpdateFlagRashod(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndUpdateFlagRashod(result)
            ' Results(0) is the returned string. Event args for this operation read index 0,
            ' unlike the other operations, which read their return value after the message.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises UpdateFlagRashodCompleted with the one-entry Results when a handler is attached.
        ''' </summary>
        Private Sub OnUpdateFlagRashodCompleted(ByVal state As Object)
            If (Not (Me.UpdateFlagRashodCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent UpdateFlagRashodCompleted(Me, New LineWin.CloudGK.UpdateFlagRashodCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub UpdateFlagRashodAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Rashod As Short)
            Me.UpdateFlagRashodAsync(Firma, Sifra, Rashod, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three delegates, then starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub UpdateFlagRashodAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Rashod As Short, ByVal userState As Object)
            If (Me.onBeginUpdateFlagRashodDelegate Is Nothing) Then
                Me.onBeginUpdateFlagRashodDelegate = AddressOf Me.OnBeginUpdateFlagRashod
            End If
            If (Me.onEndUpdateFlagRashodDelegate Is Nothing) Then
                Me.onEndUpdateFlagRashodDelegate = AddressOf Me.OnEndUpdateFlagRashod
            End If
            If (Me.onUpdateFlagRashodCompletedDelegate Is Nothing) Then
                Me.onUpdateFlagRashodCompletedDelegate = AddressOf Me.OnUpdateFlagRashodCompleted
            End If
            ' The array order Firma, Sifra, Rashod must match OnBeginUpdateFlagRashod.
            MyBase.InvokeAsync(Me.onBeginUpdateFlagRashodDelegate, New Object() {Firma, Sifra, Rashod}, Me.onEndUpdateFlagRashodDelegate, Me.onUpdateFlagRashodCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a Date from the service for the given document and year.
        ''' sMessage carries the service's text back.
        ''' </summary>
        Public Function GetNalogDatum_Stalna(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, ByVal _datum As Date, ByRef sMessage As String) As Date Implements LineWin.CloudGK.ICloudGK.GetNalogDatum_Stalna
            Return MyBase.Channel.GetNalogDatum_Stalna(Firma, _vn, _nalog, Godina, _datum, sMessage)
        End Function
        
        ''' <summary>
        ''' The Begin half of GetNalogDatum_Stalna. The result, a Date, comes back from
        ''' EndGetNalogDatum_Stalna.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginGetNalogDatum_Stalna(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, ByVal _datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGetNalogDatum_Stalna
            Return MyBase.Channel.BeginGetNalogDatum_Stalna(Firma, _vn, _nalog, Godina, _datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's Date and fills sMessage. Exceptions from the call are raised here.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndGetNalogDatum_Stalna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Date Implements LineWin.CloudGK.ICloudGK.EndGetNalogDatum_Stalna
            Return MyBase.Channel.EndGetNalogDatum_Stalna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six positional values in the order Firma, _vn, _nalog, Godina, _datum, sMessage, as
        ''' packed by GetNalogDatum_StalnaAsync.
        ''' </summary>
        Private Function OnBeginGetNalogDatum_Stalna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim _vn As String = CType(inValues(1),String)
            Dim _nalog As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            ' _datum comes back out of a boxed Date. Godina on the line above is a Short, not an
            ' Integer.
            Dim _datum As Date = CType(inValues(4),Date)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginGetNalogDatum_Stalna(Firma, _vn, _nalog, Godina, _datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) is the boxed Date the service returned.
        ''' </summary>
        Private Function OnEndGetNalogDatum_Stalna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Date = Me.EndGetNalogDatum_Stalna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Skips the cast and the event when no handler is attached to
        ''' GetNalogDatum_StalnaCompleted.
        ''' </summary>
        Private Sub OnGetNalogDatum_StalnaCompleted(ByVal state As Object)
            If (Not (Me.GetNalogDatum_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetNalogDatum_StalnaCompleted(Me, New LineWin.CloudGK.GetNalogDatum_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetNalogDatum_StalnaAsync(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, ByVal _datum As Date, ByVal sMessage As String)
            Me.GetNalogDatum_StalnaAsync(Firma, _vn, _nalog, Godina, _datum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the delegates on first use, then hands the six packed arguments to
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetNalogDatum_StalnaAsync(ByVal Firma As String, ByVal _vn As String, ByVal _nalog As String, ByVal Godina As Short, ByVal _datum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGetNalogDatum_StalnaDelegate Is Nothing) Then
                Me.onBeginGetNalogDatum_StalnaDelegate = AddressOf Me.OnBeginGetNalogDatum_Stalna
            End If
            If (Me.onEndGetNalogDatum_StalnaDelegate Is Nothing) Then
                Me.onEndGetNalogDatum_StalnaDelegate = AddressOf Me.OnEndGetNalogDatum_Stalna
            End If
            If (Me.onGetNalogDatum_StalnaCompletedDelegate Is Nothing) Then
                Me.onGetNalogDatum_StalnaCompletedDelegate = AddressOf Me.OnGetNalogDatum_StalnaCompleted
            End If
            ' The array order here is the one OnBeginGetNalogDatum_Stalna reads back by index.
            MyBase.InvokeAsync(Me.onBeginGetNalogDatum_StalnaDelegate, New Object() {Firma, _vn, _nalog, Godina, _datum, sMessage}, Me.onEndGetNalogDatum_StalnaDelegate, Me.onGetNalogDatum_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same inputs as GetZadnjiNalog except the year parameter name. The call goes to the
        ''' GetZadnjiNalog_Stalna operation and returns its string, with any text in sMessage.
        ''' </summary>
        Public Function GetZadnjiNalog_Stalna(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal UserGodina As Integer, ByRef sMessage As String) As String Implements LineWin.CloudGK.ICloudGK.GetZadnjiNalog_Stalna
            Return MyBase.Channel.GetZadnjiNalog_Stalna(Firma, vrstaNaloga, UserGodina, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts GetZadnjiNalog_Stalna without blocking. As with the other Begin methods, the
        ''' ByRef sMessage is only sent as input here.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginGetZadnjiNalog_Stalna(ByVal Firma As String, ByVal vrstaNaloga As String, ByVal UserGodina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGetZadnjiNalog_Stalna
            Return MyBase.Channel.BeginGetZadnjiNalog_Stalna(Firma, vrstaNaloga, UserGodina, sMessage, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
