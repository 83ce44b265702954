' Forwards each service operation of the WCF client to its channel in three styles: a blocking
' call, a Begin/End pair, and an event-based Async method that raises a Completed event. An Async
' method packs its arguments into an Object array, creates its three private delegates on first
' use, and hands them to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin method, which
' unpacks the array by position and calls Begin. When the call finishes it calls OnEnd, which
' calls End and packs the outputs into a new array, then OnCompleted, which wraps them in typed
' event args and raises the event. The array positions written by each Async method must match
' those its OnBegin reads.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Receives the array that Obrt_KPRAsync built, so indexes 0 to 6 must follow that order.
        ''' Option Strict forces an explicit CType for each element. A Nothing element does not
        ''' throw here: CType(Nothing, Integer) gives 0, Boolean gives False and Date gives its
        ''' default value.
        ''' </summary>
        Private Function OnBeginObrt_KPR(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Kontrola As Boolean = CType(inValues(3),Boolean)
            Dim OdDat As Date = CType(inValues(4),Date)
            Dim DoDat As Date = CType(inValues(5),Date)
            ' Index 6 is the last input element, so a seven-element array from Obrt_KPRAsync is
            ' the minimum this method can read without an IndexOutOfRangeException.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginObrt_KPR(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs on completion, with the IAsyncResult that the Begin call returned. sMessage starts
        ''' at the default for String (Nothing) and is then filled by the ByRef argument of
        ''' EndObrt_KPR.
        ''' </summary>
        Private Function OnEndObrt_KPR(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndObrt_KPR(sMessage, result)
            ' The order is fixed: the message at index 0 and the DataSet at index 1. This array
            ' becomes e.Results unchanged, so Obrt_KPRCompletedEventArgs sees the same positions.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this last, passing its own InvokeAsyncCompletedEventArgs as state. The
        ''' event backing field is checked first, so the cast and the new args object are skipped
        ''' when nobody has subscribed. When the call failed, e.Error carries the exception instead
        ''' of usable Results.
        ''' </summary>
        Private Sub OnObrt_KPRCompleted(ByVal state As Object)
            If (Not (Me.Obrt_KPRCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Obrt_KPRCompleted(Me, New Obrt_KPRCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no user state. CType(Nothing, Object) makes the call bind to
        ''' the eight-argument overload, with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub Obrt_KPRAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String)
            Me.Obrt_KPRAsync(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Each delegate is created only on the first call for this client instance and then reused
        ''' by later calls. All three must be set before InvokeAsync, because it calls begin, end
        ''' and completed in that order. userState is passed through to e.UserState, which lets a
        ''' handler tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub Obrt_KPRAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginObrt_KPRDelegate Is Nothing) Then
                Me.onBeginObrt_KPRDelegate = AddressOf Me.OnBeginObrt_KPR
            End If
            If (Me.onEndObrt_KPRDelegate Is Nothing) Then
                Me.onEndObrt_KPRDelegate = AddressOf Me.OnEndObrt_KPR
            End If
            If (Me.onObrt_KPRCompletedDelegate Is Nothing) Then
                Me.onObrt_KPRCompletedDelegate = AddressOf Me.OnObrt_KPRCompleted
            End If
            ' Element order here defines the indexes OnBeginObrt_KPR reads. For example, Mjesec is
            ' placed third, so it is read back as inValues(2).
            MyBase.InvokeAsync(Me.onBeginObrt_KPRDelegate, New Object() {Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage}, Me.onEndObrt_KPRDelegate, Me.onObrt_KPRCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks the calling thread until the channel returns. sMessage is ByRef, so the caller's
        ''' variable receives whatever message the channel writes back alongside the DataSet.
        ''' </summary>
        Public Function Obrt_KP(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Obrt_KP
            Return MyBase.Channel.Obrt_KP(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking and returns the IAsyncResult that must later be passed
        ''' to EndObrt_KP. The Advanced attribute keeps this method out of the default IntelliSense
        ''' list, leaving the Async method as the visible choice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrt_KP(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginObrt_KP
            Return MyBase.Channel.BeginObrt_KP(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginObrt_KP. It returns the DataSet and writes the message
        ''' into the ByRef sMessage. An exception raised by the remote call surfaces from this
        ''' method rather than from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrt_KP(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndObrt_KP
            Return MyBase.Channel.EndObrt_KP(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Uses the same seven-slot layout as OnBeginObrt_KPR. BeginObrt_KP takes sMessage ByRef,
        ''' so anything written there lands in this local only and is dropped on return. The message
        ''' reaches the caller solely through OnEndObrt_KP.
        ''' </summary>
        Private Function OnBeginObrt_KP(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            Dim Kontrola As Boolean = CType(inValues(3),Boolean)
            Dim OdDat As Date = CType(inValues(4),Date)
            Dim DoDat As Date = CType(inValues(5),Date)
            ' Index 6 holds the input message that Obrt_KPAsync placed last in its array.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginObrt_KP(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Initialises sMessage to the String default so that EndObrt_KP can overwrite it through
        ''' ByRef. It then returns the message at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndObrt_KP(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndObrt_KP(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs once per finished Obrt_KPAsync call. When no handler is attached to
        ''' Obrt_KPCompleted, the method does nothing, and the results and any error are discarded.
        ''' </summary>
        Private Sub OnObrt_KPCompleted(ByVal state As Object)
            If (Not (Me.Obrt_KPCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Obrt_KPCompleted(Me, New Obrt_KPCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, using the same binding cast as the
        ''' other parameterless-state overloads.
        ''' </summary>
        Public Overloads Sub Obrt_KPAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String)
            Me.Obrt_KPAsync(Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates the three Obrt_KP delegates lazily on the first call, then reuses them for every
        ''' later call on this client.
        ''' </summary>
        Public Overloads Sub Obrt_KPAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Kontrola As Boolean, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginObrt_KPDelegate Is Nothing) Then
                Me.onBeginObrt_KPDelegate = AddressOf Me.OnBeginObrt_KP
            End If
            If (Me.onEndObrt_KPDelegate Is Nothing) Then
                Me.onEndObrt_KPDelegate = AddressOf Me.OnEndObrt_KP
            End If
            If (Me.onObrt_KPCompletedDelegate Is Nothing) Then
                Me.onObrt_KPCompletedDelegate = AddressOf Me.OnObrt_KPCompleted
            End If
            ' Builds the array in parameter order. For example, Kontrola lands at index 3 and is
            ' read back as a Boolean by OnBeginObrt_KP.
            MyBase.InvokeAsync(Me.onBeginObrt_KPDelegate, New Object() {Firma, Godina, Mjesec, Kontrola, OdDat, DoDat, sMessage}, Me.onEndObrt_KPDelegate, Me.onObrt_KPCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form of the operation. It has no Kontrola parameter, so it carries one argument
        ''' fewer than Obrt_KP, and sMessage is again ByRef.
        ''' </summary>
        Public Function Obrt_PLDI(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Obrt_PLDI
            Return MyBase.Channel.Obrt_PLDI(Firma, Godina, Mjesec, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins the call, whose IAsyncResult must be handed to EndObrt_PLDI to get the DataSet
        ''' and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginObrt_PLDI(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginObrt_PLDI
            Return MyBase.Channel.BeginObrt_PLDI(Firma, Godina, Mjesec, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call, filling sMessage and returning the DataSet. Failures from the call are
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndObrt_PLDI(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndObrt_PLDI
            Return MyBase.Channel.EndObrt_PLDI(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads six slots rather than seven. Because Kontrola is absent, each later index is one
        ''' lower than in OnBeginObrt_KP.
        ''' </summary>
        Private Function OnBeginObrt_PLDI(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Godina As Integer = CType(inValues(1),Integer)
            Dim Mjesec As Integer = CType(inValues(2),Integer)
            ' OdDat sits at index 3 here, against index 4 in the Obrt_KP layout. Copying code
            ' between the two methods without shifting the indexes would misread the array and
            ' throw an InvalidCastException.
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginObrt_PLDI(Firma, Godina, Mjesec, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the message at index 0 and the DataSet at index 1, the same order as the other
        ''' message-returning operations.
        ''' </summary>
        Private Function OnEndObrt_PLDI(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndObrt_PLDI(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the InvokeAsync state in Obrt_PLDICompletedEventArgs, but only when at least one
        ''' handler is attached.
        ''' </summary>
        Private Sub OnObrt_PLDICompleted(ByVal state As Object)
            If (Not (Me.Obrt_PLDICompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Obrt_PLDICompleted(Me, New Obrt_PLDICompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState through the Object-typed overload.
        ''' </summary>
        Public Overloads Sub Obrt_PLDIAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String)
            Me.Obrt_PLDIAsync(Firma, Godina, Mjesec, OdDat, DoDat, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Fills the three cached delegate fields on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub Obrt_PLDIAsync(ByVal Firma As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginObrt_PLDIDelegate Is Nothing) Then
                Me.onBeginObrt_PLDIDelegate = AddressOf Me.OnBeginObrt_PLDI
            End If
            If (Me.onEndObrt_PLDIDelegate Is Nothing) Then
                Me.onEndObrt_PLDIDelegate = AddressOf Me.OnEndObrt_PLDI
            End If
            If (Me.onObrt_PLDICompletedDelegate Is Nothing) Then
                Me.onObrt_PLDICompletedDelegate = AddressOf Me.OnObrt_PLDICompleted
            End If
            ' The six elements here match the indexes 0 to 5 read by OnBeginObrt_PLDI.
            MyBase.InvokeAsync(Me.onBeginObrt_PLDIDelegate, New Object() {Firma, Godina, Mjesec, OdDat, DoDat, sMessage}, Me.onEndObrt_PLDIDelegate, Me.onObrt_PLDICompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only Firma and returns the DataSet directly, with no ByRef message.
        ''' </summary>
        Public Function KI_Grid(ByVal Firma As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KI_Grid
            Return MyBase.Channel.KI_Grid(Firma)
        End Function
        
        ''' <summary>
        ''' Begins the call; the returned IAsyncResult is required by EndKI_Grid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Grid(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Grid
            Return MyBase.Channel.BeginKI_Grid(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns its DataSet, throwing any failure from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Grid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKI_Grid
            Return MyBase.Channel.EndKI_Grid(result)
        End Function
        
        ''' <summary>
        ''' The array holds a single element, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginKI_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Return Me.BeginKI_Grid(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No ByRef output exists, so the result array has just one element, the DataSet at index
        ''' 0, unlike the two-element arrays of the message-returning operations.
        ''' </summary>
        Private Function OnEndKI_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKI_Grid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises KI_GridCompleted with the one-element Results array, skipping the work when there
        ''' are no subscribers.
        ''' </summary>
        Private Sub OnKI_GridCompleted(ByVal state As Object)
            If (Not (Me.KI_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KI_GridCompleted(Me, New KI_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub KI_GridAsync(ByVal Firma As String)
            Me.KI_GridAsync(Firma, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates the delegates lazily, then starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub KI_GridAsync(ByVal Firma As String, ByVal userState As Object)
            If (Me.onBeginKI_GridDelegate Is Nothing) Then
                Me.onBeginKI_GridDelegate = AddressOf Me.OnBeginKI_Grid
            End If
            If (Me.onEndKI_GridDelegate Is Nothing) Then
                Me.onEndKI_GridDelegate = AddressOf Me.OnEndKI_Grid
            End If
            If (Me.onKI_GridCompletedDelegate Is Nothing) Then
                Me.onKI_GridCompletedDelegate = AddressOf Me.OnKI_GridCompleted
            End If
            ' The single-element array must agree with OnBeginKI_Grid reading only index 0.
            MyBase.InvokeAsync(Me.onBeginKI_GridDelegate, New Object() {Firma}, Me.onEndKI_GridDelegate, Me.onKI_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends Firma and Naziv and blocks until the DataSet returns.
        ''' </summary>
        Public Function KI_Load(ByVal Firma As String, ByVal Naziv As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KI_Load
            Return MyBase.Channel.KI_Load(Firma, Naziv)
        End Function
        
        ''' <summary>
        ''' Starts the non-blocking form; the caller must pair it with EndKI_Load.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Load(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Load
            Return MyBase.Channel.BeginKI_Load(Firma, Naziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call, returning the DataSet or throwing the call's failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKI_Load
            Return MyBase.Channel.EndKI_Load(result)
        End Function
        
        ''' <summary>
        ''' Firma sits at index 0 and Naziv at index 1, in the order KI_LoadAsync writes them.
        ''' </summary>
        Private Function OnBeginKI_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Naziv As String = CType(inValues(1),String)
            Return Me.BeginKI_Load(Firma, Naziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndKI_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKI_Load(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips the args allocation when KI_LoadCompleted has no handlers.
        ''' </summary>
        Private Sub OnKI_LoadCompleted(ByVal state As Object)
            If (Not (Me.KI_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KI_LoadCompleted(Me, New KI_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub KI_LoadAsync(ByVal Firma As String, ByVal Naziv As String)
            Me.KI_LoadAsync(Firma, Naziv, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates the KI_Load delegates once per client instance.
        ''' </summary>
        Public Overloads Sub KI_LoadAsync(ByVal Firma As String, ByVal Naziv As String, ByVal userState As Object)
            If (Me.onBeginKI_LoadDelegate Is Nothing) Then
                Me.onBeginKI_LoadDelegate = AddressOf Me.OnBeginKI_Load
            End If
            If (Me.onEndKI_LoadDelegate Is Nothing) Then
                Me.onEndKI_LoadDelegate = AddressOf Me.OnEndKI_Load
            End If
            If (Me.onKI_LoadCompletedDelegate Is Nothing) Then
                Me.onKI_LoadCompletedDelegate = AddressOf Me.OnKI_LoadCompleted
            End If
            ' Both strings go in parameter order. Swapping them would not fail a cast, because
            ' both slots are String, so a mistake would go unnoticed here.
            MyBase.InvokeAsync(Me.onBeginKI_LoadDelegate, New Object() {Firma, Naziv}, Me.onEndKI_LoadDelegate, Me.onKI_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet to the service and returns the String reply, blocking the caller.
        ''' </summary>
        Public Function KI_Save(ByVal Firma As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudGK.ICloudGK.KI_Save
            Return MyBase.Channel.KI_Save(Firma, DS)
        End Function
        
        ''' <summary>
        ''' Begins the save; EndKI_Save must receive the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Save(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Save
            Return MyBase.Channel.BeginKI_Save(Firma, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply once the save finishes, or throws its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Save(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndKI_Save
            Return MyBase.Channel.EndKI_Save(result)
        End Function
        
        ''' <summary>
        ''' The DataSet at index 1 is cast back from Object. A Nothing element stays Nothing,
        ''' because DataSet is a reference type, while any other type in that slot throws an
        ''' InvalidCastException.
        ''' </summary>
        Private Function OnBeginKI_Save(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginKI_Save(Firma, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply is boxed into a one-element array at index 0.
        ''' </summary>
        Private Function OnEndKI_Save(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKI_Save(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises KI_SaveCompleted with the reply array, but only if a handler exists.
        ''' </summary>
        Private Sub OnKI_SaveCompleted(ByVal state As Object)
            If (Not (Me.KI_SaveCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KI_SaveCompleted(Me, New KI_SaveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub KI_SaveAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet)
            Me.KI_SaveAsync(Firma, DS, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Lazily creates the three KI_Save delegates and starts the call.
        ''' </summary>
        Public Overloads Sub KI_SaveAsync(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginKI_SaveDelegate Is Nothing) Then
                Me.onBeginKI_SaveDelegate = AddressOf Me.OnBeginKI_Save
            End If
            If (Me.onEndKI_SaveDelegate Is Nothing) Then
                Me.onEndKI_SaveDelegate = AddressOf Me.OnEndKI_Save
            End If
            If (Me.onKI_SaveCompletedDelegate Is Nothing) Then
                Me.onKI_SaveCompletedDelegate = AddressOf Me.OnKI_SaveCompleted
            End If
            ' The DataSet object is put into the array as passed, and that array is what
            ' OnBeginKI_Save reads back from index 1.
            MyBase.InvokeAsync(Me.onBeginKI_SaveDelegate, New Object() {Firma, DS}, Me.onEndKI_SaveDelegate, Me.onKI_SaveCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete by Firma and Naziv that returns the service's String reply.
        ''' </summary>
        Public Function KI_Delete(ByVal Firma As String, ByVal Naziv As String) As String Implements LineWin.CloudGK.ICloudGK.KI_Delete
            Return MyBase.Channel.KI_Delete(Firma, Naziv)
        End Function
        
        ''' <summary>
        ''' Starts the delete; the result must be passed to EndKI_Delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Delete(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Delete
            Return MyBase.Channel.BeginKI_Delete(Firma, Naziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the delete, returning the String or throwing the call's failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Delete(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndKI_Delete
            Return MyBase.Channel.EndKI_Delete(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma from index 0 and Naziv from index 1, the same layout as KI_Load.
        ''' </summary>
        Private Function OnBeginKI_Delete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Naziv As String = CType(inValues(1),String)
            Return Me.BeginKI_Delete(Firma, Naziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply at index 0 of a one-element array.
        ''' </summary>
        Private Function OnEndKI_Delete(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKI_Delete(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds KI_DeleteCompletedEventArgs only when the event has subscribers.
        ''' </summary>
        Private Sub OnKI_DeleteCompleted(ByVal state As Object)
            If (Not (Me.KI_DeleteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KI_DeleteCompleted(Me, New KI_DeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as user state.
        ''' </summary>
        Public Overloads Sub KI_DeleteAsync(ByVal Firma As String, ByVal Naziv As String)
            Me.KI_DeleteAsync(Firma, Naziv, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates the delete delegates once, then starts the call.
        ''' </summary>
        Public Overloads Sub KI_DeleteAsync(ByVal Firma As String, ByVal Naziv As String, ByVal userState As Object)
            If (Me.onBeginKI_DeleteDelegate Is Nothing) Then
                Me.onBeginKI_DeleteDelegate = AddressOf Me.OnBeginKI_Delete
            End If
            If (Me.onEndKI_DeleteDelegate Is Nothing) Then
                Me.onEndKI_DeleteDelegate = AddressOf Me.OnEndKI_Delete
            End If
            If (Me.onKI_DeleteCompletedDelegate Is Nothing) Then
                Me.onKI_DeleteCompletedDelegate = AddressOf Me.OnKI_DeleteCompleted
            End If
            ' Two-element array that matches the indexes OnBeginKI_Delete reads.
            MyBase.InvokeAsync(Me.onBeginKI_DeleteDelegate, New Object() {Firma, Naziv}, Me.onEndKI_DeleteDelegate, Me.onKI_DeleteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with a date range and two flags that returns a DataSet.
        ''' </summary>
        Public Function KI_Print(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KI_Print
            Return MyBase.Channel.KI_Print(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet)
        End Function
        
        ''' <summary>
        ''' Begins the print call; EndKI_Print must receive the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Print(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Print
            Return MyBase.Channel.BeginKI_Print(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet when the call finishes, or throws its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Print(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKI_Print
            Return MyBase.Channel.EndKI_Print(result)
        End Function
        
        ''' <summary>
        ''' Reads six slots in the order KI_PrintAsync writes them. Indexes 2 and 3 are both Dates
        ''' and indexes 4 and 5 are both Booleans, so swapped positions would pass every cast and
        ''' silently swap values, for example treating the end date as the start date.
        ''' </summary>
        Private Function OnBeginKI_Print(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Naziv As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim bKontaNaDrugom As Boolean = CType(inValues(4),Boolean)
            Dim bPuniPromet As Boolean = CType(inValues(5),Boolean)
            Return Me.BeginKI_Print(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns only the DataSet, at index 0.
        ''' </summary>
        Private Function OnEndKI_Print(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKI_Print(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises KI_PrintCompleted with the InvokeAsync results, but only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnKI_PrintCompleted(ByVal state As Object)
            If (Not (Me.KI_PrintCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KI_PrintCompleted(Me, New KI_PrintCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub KI_PrintAsync(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean)
            Me.KI_PrintAsync(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates the print delegates once per client instance and reuses them afterwards.
        ''' </summary>
        Public Overloads Sub KI_PrintAsync(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal userState As Object)
            If (Me.onBeginKI_PrintDelegate Is Nothing) Then
                Me.onBeginKI_PrintDelegate = AddressOf Me.OnBeginKI_Print
            End If
            If (Me.onEndKI_PrintDelegate Is Nothing) Then
                Me.onEndKI_PrintDelegate = AddressOf Me.OnEndKI_Print
            End If
            If (Me.onKI_PrintCompletedDelegate Is Nothing) Then
                Me.onKI_PrintCompletedDelegate = AddressOf Me.OnKI_PrintCompleted
            End If
            ' The order here must match OnBeginKI_Print exactly, above all for the two same-typed
            ' date pairs and flag pairs.
            MyBase.InvokeAsync(Me.onBeginKI_PrintDelegate, New Object() {Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet}, Me.onEndKI_PrintDelegate, Me.onKI_PrintCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same parameter list as KI_Print but calls a separate channel operation,
        ''' KI_Print_Izvjestaj, and blocks until its DataSet arrives.
        ''' </summary>
        Public Function KI_Print_Izvjestaj(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KI_Print_Izvjestaj
            Return MyBase.Channel.KI_Print_Izvjestaj(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet)
        End Function
        
        ''' <summary>
        ''' Starts the non-blocking form; the caller must end it with EndKI_Print_Izvjestaj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Print_Izvjestaj(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Print_Izvjestaj
            Return MyBase.Channel.BeginKI_Print_Izvjestaj(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call, returning the DataSet or throwing the call's failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Print_Izvjestaj(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKI_Print_Izvjestaj
            Return MyBase.Channel.EndKI_Print_Izvjestaj(result)
        End Function
        
        ''' <summary>
        ''' Uses the same six-slot layout as OnBeginKI_Print: Firma, Naziv, the two dates and then
        ''' the two flags.
        ''' </summary>
        Private Function OnBeginKI_Print_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Naziv As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim bKontaNaDrugom As Boolean = CType(inValues(4),Boolean)
            Dim bPuniPromet As Boolean = CType(inValues(5),Boolean)
            Return Me.BeginKI_Print_Izvjestaj(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the DataSet alone at index 0, as the other operations without a ByRef output do.
        ''' </summary>
        Private Function OnEndKI_Print_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKI_Print_Izvjestaj(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
