' Exposes a set of remote service operations through a WCF client channel, each in three forms: a
' blocking call, a Begin/End pair that hands off to the channel, and an event-based Async method.
' The event-based form runs through ClientBase.InvokeAsync. The Async method packs its arguments
' into an object array, the OnBegin helper unpacks them by position and calls Begin, and the OnEnd
' helper calls End and packs any ByRef output and the return value into a result array. The
' On...Completed helper then wraps that array in a typed event args object and raises the matching
' Completed event. Each operation's three delegate fields are filled on the first Async call and
' reused after that, so the array positions are the only link between the packing and unpacking
' steps.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Serves as the completion callback given to InvokeAsync. ClientBase passes an
        ''' InvokeAsyncCompletedEventArgs holding the OnEnd result array, any exception from the
        ''' begin or end step, the cancel flag and the caller's userState. ClientBase posts this
        ''' through the AsyncOperation it created at call time, so in a UI app the handlers run on
        ''' the caller's synchronization context.
        ''' </summary>
        Private Sub OnNarudzbeDob_InfoCompleted(ByVal state As Object)
            ' In VB, Is binds tighter than Not, so this reads Not (field Is Nothing). The ...Event
            ' field is the delegate VB keeps behind the event and is Nothing while no handler is
            ' attached, so no args object is built when nobody listens.
            If (Not (Me.NarudzbeDob_InfoCompletedEvent) Is Nothing) Then
                ' Option Strict forbids an implicit narrowing from Object, so the cast is written
                ' out; any other object type here would throw InvalidCastException.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. When the call
                ' failed, Error carries the exception and the result array may be Nothing.
                RaiseEvent NarudzbeDob_InfoCompleted(Me, New NarudzbeDob_InfoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Supplying a distinct userState in the other overload is
        ''' what lets a Completed handler tell overlapping calls apart, since it comes back as
        ''' e.UserState.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_InfoAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal SifraArt As String, ByVal Katbr As String, ByVal Dobavljac As String, ByVal sMessage As String)
            Me.NarudzbeDob_InfoAsync(FirmaID, Skladiste, SifraArt, Katbr, Dobavljac, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three delegates are bound to Me with AddressOf on the first call and cached in
        ''' fields, so repeated calls reuse the same delegate objects instead of allocating new
        ''' ones.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_InfoAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal SifraArt As String, ByVal Katbr As String, ByVal Dobavljac As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginNarudzbeDob_InfoDelegate Is Nothing) Then
                Me.onBeginNarudzbeDob_InfoDelegate = AddressOf Me.OnBeginNarudzbeDob_Info
            End If
            If (Me.onEndNarudzbeDob_InfoDelegate Is Nothing) Then
                Me.onEndNarudzbeDob_InfoDelegate = AddressOf Me.OnEndNarudzbeDob_Info
            End If
            If (Me.onNarudzbeDob_InfoCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDob_InfoCompletedDelegate = AddressOf Me.OnNarudzbeDob_InfoCompleted
            End If
            ' Returns at once. The six-element array must keep the order FirmaID, Skladiste,
            ' SifraArt, Katbr, Dobavljac, sMessage because the begin helper reads it by index.
            ' Failures in the begin or end step reach handlers through e.Error rather than being
            ' thrown here.
            MyBase.InvokeAsync(Me.onBeginNarudzbeDob_InfoDelegate, New Object() {FirmaID, Skladiste, SifraArt, Katbr, Dobavljac, sMessage}, Me.onEndNarudzbeDob_InfoDelegate, Me.onNarudzbeDob_InfoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks the calling thread until the service replies or the binding's send timeout
        ''' expires, and returns the service's string unchanged. Communication faults surface as
        ''' exceptions from the channel call.
        ''' </summary>
        Public Function NarudzbeDob_Auto(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal OdDat As Date, ByVal Dodat As Date, ByVal Dani As Integer, ByVal Posto As Integer, ByVal xNizGrupa As String, ByVal xNizSklad As String, ByVal SamoOdDobavljaca As Boolean, ByVal ZaokruziKol As Boolean, ByVal Dobavljac As String) As String Implements LineWin.CloudRM.ICloudRM.NarudzbeDob_Auto
            Return MyBase.Channel.NarudzbeDob_Auto(FirmaID, Jezik, ZagID, OdDat, Dodat, Dani, Posto, xNizGrupa, xNizSklad, SamoOdDobavljaca, ZaokruziKol, Dobavljac)
        End Function
        
        ''' <summary>
        ''' Starts the call in the Begin/End pattern and returns an IAsyncResult immediately. The
        ''' caller must later pass that same IAsyncResult to EndNarudzbeDob_Auto to get the string
        ''' or have the fault rethrown. The Advanced attribute hides this member from default
        ''' IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbeDob_Auto(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal OdDat As Date, ByVal Dodat As Date, ByVal Dani As Integer, ByVal Posto As Integer, ByVal xNizGrupa As String, ByVal xNizSklad As String, ByVal SamoOdDobavljaca As Boolean, ByVal ZaokruziKol As Boolean, ByVal Dobavljac As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNarudzbeDob_Auto
            Return MyBase.Channel.BeginNarudzbeDob_Auto(FirmaID, Jezik, ZagID, OdDat, Dodat, Dani, Posto, xNizGrupa, xNizSklad, SamoOdDobavljaca, ZaokruziKol, Dobavljac, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbeDob_Auto(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNarudzbeDob_Auto
            Return MyBase.Channel.EndNarudzbeDob_Auto(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the twelve arguments by position, so indexes 0 to 11 must match the array order
        ''' built in NarudzbeDob_AutoAsync. For example, Dani and Posto sit at indexes 5 and 6 and
        ''' are both Integer, so swapping them in that array would still compile and convert, but it
        ''' would silently exchange the two values sent to the service.
        ''' </summary>
        Private Function OnBeginNarudzbeDob_Auto(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim Dodat As Date = CType(inValues(4),Date)
            Dim Dani As Integer = CType(inValues(5),Integer)
            Dim Posto As Integer = CType(inValues(6),Integer)
            Dim xNizGrupa As String = CType(inValues(7),String)
            Dim xNizSklad As String = CType(inValues(8),String)
            Dim SamoOdDobavljaca As Boolean = CType(inValues(9),Boolean)
            Dim ZaokruziKol As Boolean = CType(inValues(10),Boolean)
            Dim Dobavljac As String = CType(inValues(11),String)
            Return Me.BeginNarudzbeDob_Auto(FirmaID, Jezik, ZagID, OdDat, Dodat, Dani, Posto, xNizGrupa, xNizSklad, SamoOdDobavljaca, ZaokruziKol, Dobavljac, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single string return in a one-element array. That array becomes e.Results for
        ''' NarudzbeDob_AutoCompletedEventArgs, so position 0 is the service's return value.
        ''' </summary>
        Private Function OnEndNarudzbeDob_Auto(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarudzbeDob_Auto(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises NarudzbeDob_AutoCompleted only when a handler is attached, copying the four
        ''' completion values from the ClientBase args.
        ''' </summary>
        Private Sub OnNarudzbeDob_AutoCompleted(ByVal state As Object)
            If (Not (Me.NarudzbeDob_AutoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDob_AutoCompleted(Me, New NarudzbeDob_AutoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that forwards every argument and passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_AutoAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal OdDat As Date, ByVal Dodat As Date, ByVal Dani As Integer, ByVal Posto As Integer, ByVal xNizGrupa As String, ByVal xNizSklad As String, ByVal SamoOdDobavljaca As Boolean, ByVal ZaokruziKol As Boolean, ByVal Dobavljac As String)
            Me.NarudzbeDob_AutoAsync(FirmaID, Jezik, ZagID, OdDat, Dodat, Dani, Posto, xNizGrupa, xNizSklad, SamoOdDobavljaca, ZaokruziKol, Dobavljac, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completed delegates on first use, then hands the packed
        ''' arguments to InvokeAsync.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_AutoAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal ZagID As Integer, ByVal OdDat As Date, ByVal Dodat As Date, ByVal Dani As Integer, ByVal Posto As Integer, ByVal xNizGrupa As String, ByVal xNizSklad As String, ByVal SamoOdDobavljaca As Boolean, ByVal ZaokruziKol As Boolean, ByVal Dobavljac As String, ByVal userState As Object)
            If (Me.onBeginNarudzbeDob_AutoDelegate Is Nothing) Then
                Me.onBeginNarudzbeDob_AutoDelegate = AddressOf Me.OnBeginNarudzbeDob_Auto
            End If
            If (Me.onEndNarudzbeDob_AutoDelegate Is Nothing) Then
                Me.onEndNarudzbeDob_AutoDelegate = AddressOf Me.OnEndNarudzbeDob_Auto
            End If
            If (Me.onNarudzbeDob_AutoCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDob_AutoCompletedDelegate = AddressOf Me.OnNarudzbeDob_AutoCompleted
            End If
            ' The array lists the twelve arguments in signature order. Adding or reordering a
            ' parameter means changing this array and the index reads in OnBeginNarudzbeDob_Auto
            ' together.
            MyBase.InvokeAsync(Me.onBeginNarudzbeDob_AutoDelegate, New Object() {FirmaID, Jezik, ZagID, OdDat, Dodat, Dani, Posto, xNizGrupa, xNizSklad, SamoOdDobavljaca, ZaokruziKol, Dobavljac}, Me.onEndNarudzbeDob_AutoDelegate, Me.onNarudzbeDob_AutoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking two-argument call that returns whatever string the service sends back.
        ''' </summary>
        Public Function NarudzbeDob_PotvrdiSveKolicine(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudRM.ICloudRM.NarudzbeDob_PotvrdiSveKolicine
            Return MyBase.Channel.NarudzbeDob_PotvrdiSveKolicine(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Begin half of the pattern. The matching EndNarudzbeDob_PotvrdiSveKolicine call is
        ''' required to collect the string or the fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbeDob_PotvrdiSveKolicine(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNarudzbeDob_PotvrdiSveKolicine
            Return MyBase.Channel.BeginNarudzbeDob_PotvrdiSveKolicine(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbeDob_PotvrdiSveKolicine(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNarudzbeDob_PotvrdiSveKolicine
            Return MyBase.Channel.EndNarudzbeDob_PotvrdiSveKolicine(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and ZagID from index 1. A boxed Integer 42 at index 1, for
        ''' example, comes back as the Integer 42 passed to Begin.
        ''' </summary>
        Private Function OnBeginNarudzbeDob_PotvrdiSveKolicine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginNarudzbeDob_PotvrdiSveKolicine(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the string return as the only element of the result array that the Completed event
        ''' args receive.
        ''' </summary>
        Private Function OnEndNarudzbeDob_PotvrdiSveKolicine(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarudzbeDob_PotvrdiSveKolicine(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion values to NarudzbeDob_PotvrdiSveKolicineCompleted handlers, if
        ''' any are attached.
        ''' </summary>
        Private Sub OnNarudzbeDob_PotvrdiSveKolicineCompleted(ByVal state As Object)
            If (Not (Me.NarudzbeDob_PotvrdiSveKolicineCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDob_PotvrdiSveKolicineCompleted(Me, New NarudzbeDob_PotvrdiSveKolicineCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_PotvrdiSveKolicineAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.NarudzbeDob_PotvrdiSveKolicineAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the three delegates on the first call only, and every later call reuses the
        ''' cached fields.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_PotvrdiSveKolicineAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginNarudzbeDob_PotvrdiSveKolicineDelegate Is Nothing) Then
                Me.onBeginNarudzbeDob_PotvrdiSveKolicineDelegate = AddressOf Me.OnBeginNarudzbeDob_PotvrdiSveKolicine
            End If
            If (Me.onEndNarudzbeDob_PotvrdiSveKolicineDelegate Is Nothing) Then
                Me.onEndNarudzbeDob_PotvrdiSveKolicineDelegate = AddressOf Me.OnEndNarudzbeDob_PotvrdiSveKolicine
            End If
            If (Me.onNarudzbeDob_PotvrdiSveKolicineCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDob_PotvrdiSveKolicineCompletedDelegate = AddressOf Me.OnNarudzbeDob_PotvrdiSveKolicineCompleted
            End If
            ' The two-element array order {FirmaID, ZagID} is what
            ' OnBeginNarudzbeDob_PotvrdiSveKolicine expects by index.
            MyBase.InvokeAsync(Me.onBeginNarudzbeDob_PotvrdiSveKolicineDelegate, New Object() {FirmaID, ZagID}, Me.onEndNarudzbeDob_PotvrdiSveKolicineDelegate, Me.onNarudzbeDob_PotvrdiSveKolicineCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same FirmaID and ZagID shape, returning the service's string.
        ''' </summary>
        Public Function NarudzbeDob_PonistiPotvrdjeneKolicine(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudRM.ICloudRM.NarudzbeDob_PonistiPotvrdjeneKolicine
            Return MyBase.Channel.NarudzbeDob_PonistiPotvrdjeneKolicine(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Starts the call asynchronously; the result is read only through
        ''' EndNarudzbeDob_PonistiPotvrdjeneKolicine with the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbeDob_PonistiPotvrdjeneKolicine(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNarudzbeDob_PonistiPotvrdjeneKolicine
            Return MyBase.Channel.BeginNarudzbeDob_PonistiPotvrdjeneKolicine(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbeDob_PonistiPotvrdjeneKolicine(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNarudzbeDob_PonistiPotvrdjeneKolicine
            Return MyBase.Channel.EndNarudzbeDob_PonistiPotvrdjeneKolicine(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the same two positions as the other two-argument operations: FirmaID at 0 and
        ''' ZagID at 1.
        ''' </summary>
        Private Function OnBeginNarudzbeDob_PonistiPotvrdjeneKolicine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginNarudzbeDob_PonistiPotvrdjeneKolicine(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A one-element result array carrying the returned string.
        ''' </summary>
        Private Function OnEndNarudzbeDob_PonistiPotvrdjeneKolicine(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarudzbeDob_PonistiPotvrdjeneKolicine(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips building event args when NarudzbeDob_PonistiPotvrdjeneKolicineCompleted has no
        ''' handlers.
        ''' </summary>
        Private Sub OnNarudzbeDob_PonistiPotvrdjeneKolicineCompleted(ByVal state As Object)
            If (Not (Me.NarudzbeDob_PonistiPotvrdjeneKolicineCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDob_PonistiPotvrdjeneKolicineCompleted(Me, New NarudzbeDob_PonistiPotvrdjeneKolicineCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so handlers see Nothing in e.UserState.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_PonistiPotvrdjeneKolicineAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.NarudzbeDob_PonistiPotvrdjeneKolicineAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the begin, end and completed helpers, then starts the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_PonistiPotvrdjeneKolicineAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginNarudzbeDob_PonistiPotvrdjeneKolicineDelegate Is Nothing) Then
                Me.onBeginNarudzbeDob_PonistiPotvrdjeneKolicineDelegate = AddressOf Me.OnBeginNarudzbeDob_PonistiPotvrdjeneKolicine
            End If
            If (Me.onEndNarudzbeDob_PonistiPotvrdjeneKolicineDelegate Is Nothing) Then
                Me.onEndNarudzbeDob_PonistiPotvrdjeneKolicineDelegate = AddressOf Me.OnEndNarudzbeDob_PonistiPotvrdjeneKolicine
            End If
            If (Me.onNarudzbeDob_PonistiPotvrdjeneKolicineCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDob_PonistiPotvrdjeneKolicineCompletedDelegate = AddressOf Me.OnNarudzbeDob_PonistiPotvrdjeneKolicineCompleted
            End If
            ' Argument order here must stay FirmaID then ZagID to match the index reads in the
            ' begin helper.
            MyBase.InvokeAsync(Me.onBeginNarudzbeDob_PonistiPotvrdjeneKolicineDelegate, New Object() {FirmaID, ZagID}, Me.onEndNarudzbeDob_PonistiPotvrdjeneKolicineDelegate, Me.onNarudzbeDob_PonistiPotvrdjeneKolicineCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning the service's string for the given FirmaID and ZagID.
        ''' </summary>
        Public Function NarudzbeDob_PonistiNC(ByVal FirmaID As String, ByVal ZagID As Integer) As String Implements LineWin.CloudRM.ICloudRM.NarudzbeDob_PonistiNC
            Return MyBase.Channel.NarudzbeDob_PonistiNC(FirmaID, ZagID)
        End Function
        
        ''' <summary>
        ''' Begin half; pairs with EndNarudzbeDob_PonistiNC.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbeDob_PonistiNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNarudzbeDob_PonistiNC
            Return MyBase.Channel.BeginNarudzbeDob_PonistiNC(FirmaID, ZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbeDob_PonistiNC(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNarudzbeDob_PonistiNC
            Return MyBase.Channel.EndNarudzbeDob_PonistiNC(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is ZagID, mirroring the array built in
        ''' NarudzbeDob_PonistiNCAsync.
        ''' </summary>
        Private Function OnBeginNarudzbeDob_PonistiNC(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginNarudzbeDob_PonistiNC(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The returned string becomes element 0 of the completion results.
        ''' </summary>
        Private Function OnEndNarudzbeDob_PonistiNC(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarudzbeDob_PonistiNC(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises NarudzbeDob_PonistiNCCompleted with the results, error, cancel flag and userState
        ''' from ClientBase.
        ''' </summary>
        Private Sub OnNarudzbeDob_PonistiNCCompleted(ByVal state As Object)
            If (Not (Me.NarudzbeDob_PonistiNCCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarudzbeDob_PonistiNCCompleted(Me, New NarudzbeDob_PonistiNCCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_PonistiNCAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.NarudzbeDob_PonistiNCAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each delegate field is assigned only while it is still Nothing, so later calls skip the
        ''' AddressOf binding.
        ''' </summary>
        Public Overloads Sub NarudzbeDob_PonistiNCAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginNarudzbeDob_PonistiNCDelegate Is Nothing) Then
                Me.onBeginNarudzbeDob_PonistiNCDelegate = AddressOf Me.OnBeginNarudzbeDob_PonistiNC
            End If
            If (Me.onEndNarudzbeDob_PonistiNCDelegate Is Nothing) Then
                Me.onEndNarudzbeDob_PonistiNCDelegate = AddressOf Me.OnEndNarudzbeDob_PonistiNC
            End If
            If (Me.onNarudzbeDob_PonistiNCCompletedDelegate Is Nothing) Then
                Me.onNarudzbeDob_PonistiNCCompletedDelegate = AddressOf Me.OnNarudzbeDob_PonistiNCCompleted
            End If
            ' Starts the call and returns immediately; the outcome arrives only through the
            ' Completed event.
            MyBase.InvokeAsync(Me.onBeginNarudzbeDob_PonistiNCDelegate, New Object() {FirmaID, ZagID}, Me.onEndNarudzbeDob_PonistiNCDelegate, Me.onNarudzbeDob_PonistiNCCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a DataSet. Through the ByRef sMessage the service's reply can
        ''' also overwrite the caller's variable, so callers should read that variable after the
        ''' call as well as the returned DataSet.
        ''' </summary>
        Public Function Report_NarucenoIsporuceno(ByVal FirmaID As String, ByVal Jezik As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xNizSklad As String, ByVal xNizDobav As String, ByVal xNizGrupa As String, ByVal Detalji As Short, ByVal xNizZuti As String, ByVal KupcDob As Short, ByVal SamoSaRazlikama As Short, ByVal SamoSNarucenim As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_NarucenoIsporuceno
            Return MyBase.Channel.Report_NarucenoIsporuceno(FirmaID, Jezik, OdDat, DoDat, xNizSklad, xNizDobav, xNizGrupa, Detalji, xNizZuti, KupcDob, SamoSaRazlikama, SamoSNarucenim, sMessage)
        End Function
        
        ''' <summary>
        ''' In the Begin/End pattern, sMessage here only carries the outgoing value. The value the
        ''' service sends back arrives through the ByRef sMessage of EndReport_NarucenoIsporuceno.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_NarucenoIsporuceno(ByVal FirmaID As String, ByVal Jezik As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xNizSklad As String, ByVal xNizDobav As String, ByVal xNizGrupa As String, ByVal Detalji As Short, ByVal xNizZuti As String, ByVal KupcDob As Short, ByVal SamoSaRazlikama As Short, ByVal SamoSNarucenim As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_NarucenoIsporuceno
            Return MyBase.Channel.BeginReport_NarucenoIsporuceno(FirmaID, Jezik, OdDat, DoDat, xNizSklad, xNizDobav, xNizGrupa, Detalji, xNizZuti, KupcDob, SamoSaRazlikama, SamoSNarucenim, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and writes the service's message into the caller's sMessage. The
        ''' caller must pass the IAsyncResult obtained from the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_NarucenoIsporuceno(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_NarucenoIsporuceno
            Return MyBase.Channel.EndReport_NarucenoIsporuceno(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks thirteen positions. Detalji, KupcDob and SamoSaRazlikama are Short at indexes 7,
        ''' 9 and 10, while SamoSNarucenim at 11 is Boolean, so an array built with a different
        ''' element order would convert or cast the wrong element.
        ''' </summary>
        Private Function OnBeginReport_NarucenoIsporuceno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim xNizSklad As String = CType(inValues(4),String)
            Dim xNizDobav As String = CType(inValues(5),String)
            Dim xNizGrupa As String = CType(inValues(6),String)
            Dim Detalji As Short = CType(inValues(7),Short)
            Dim xNizZuti As String = CType(inValues(8),String)
            Dim KupcDob As Short = CType(inValues(9),Short)
            Dim SamoSaRazlikama As Short = CType(inValues(10),Short)
            Dim SamoSNarucenim As Boolean = CType(inValues(11),Boolean)
            ' sMessage is a local copy, so nothing the Begin call writes into it through ByRef
            ' reaches the Async caller. The returned message is collected in
            ' OnEndReport_NarucenoIsporuceno instead.
            Dim sMessage As String = CType(inValues(12),String)
            Return Me.BeginReport_NarucenoIsporuceno(FirmaID, Jezik, OdDat, DoDat, xNizSklad, xNizDobav, xNizGrupa, Detalji, xNizZuti, KupcDob, SamoSaRazlikama, SamoSNarucenim, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gives the ByRef argument a defined starting value before End overwrites it with the
        ''' service's message.
        ''' </summary>
        Private Function OnEndReport_NarucenoIsporuceno(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields the default for String, which is
            ' Nothing.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndReport_NarucenoIsporuceno(sMessage, result)
            ' The result order is the output message at index 0 and the DataSet at index 1. The
            ' Completed event args receive this array as Results, so the two positions must not be
            ' swapped.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_NarucenoIsporucenoCompleted when handlers exist, passing the two-element
        ''' result array on unchanged.
        ''' </summary>
        Private Sub OnReport_NarucenoIsporucenoCompleted(ByVal state As Object)
            If (Not (Me.Report_NarucenoIsporucenoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_NarucenoIsporucenoCompleted(Me, New Report_NarucenoIsporucenoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in the event-based form, so the caller's variable is never updated.
        ''' The service's message is available only from the Completed event's results.
        ''' </summary>
        Public Overloads Sub Report_NarucenoIsporucenoAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xNizSklad As String, ByVal xNizDobav As String, ByVal xNizGrupa As String, ByVal Detalji As Short, ByVal xNizZuti As String, ByVal KupcDob As Short, ByVal SamoSaRazlikama As Short, ByVal SamoSNarucenim As Boolean, ByVal sMessage As String)
            Me.Report_NarucenoIsporucenoAsync(FirmaID, Jezik, OdDat, DoDat, xNizSklad, xNizDobav, xNizGrupa, Detalji, xNizZuti, KupcDob, SamoSaRazlikama, SamoSNarucenim, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three helper delegates on first use, then packs all thirteen arguments for
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub Report_NarucenoIsporucenoAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xNizSklad As String, ByVal xNizDobav As String, ByVal xNizGrupa As String, ByVal Detalji As Short, ByVal xNizZuti As String, ByVal KupcDob As Short, ByVal SamoSaRazlikama As Short, ByVal SamoSNarucenim As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_NarucenoIsporucenoDelegate Is Nothing) Then
                Me.onBeginReport_NarucenoIsporucenoDelegate = AddressOf Me.OnBeginReport_NarucenoIsporuceno
            End If
            If (Me.onEndReport_NarucenoIsporucenoDelegate Is Nothing) Then
                Me.onEndReport_NarucenoIsporucenoDelegate = AddressOf Me.OnEndReport_NarucenoIsporuceno
            End If
            If (Me.onReport_NarucenoIsporucenoCompletedDelegate Is Nothing) Then
                Me.onReport_NarucenoIsporucenoCompletedDelegate = AddressOf Me.OnReport_NarucenoIsporucenoCompleted
            End If
            ' The array order must match the thirteen index reads in
            ' OnBeginReport_NarucenoIsporuceno, with sMessage last.
            MyBase.InvokeAsync(Me.onBeginReport_NarucenoIsporucenoDelegate, New Object() {FirmaID, Jezik, OdDat, DoDat, xNizSklad, xNizDobav, xNizGrupa, Detalji, xNizZuti, KupcDob, SamoSaRazlikama, SamoSNarucenim, sMessage}, Me.onEndReport_NarucenoIsporucenoDelegate, Me.onReport_NarucenoIsporucenoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a DataSet. The ByRef sErr lets the service's error text flow
        ''' back into the caller's variable alongside the returned data.
        ''' </summary>
        Public Function KontrolaCijena_PopulateGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.KontrolaCijena_PopulateGrid
            Return MyBase.Channel.KontrolaCijena_PopulateGrid(FirmaID, ZagID, sErr)
        End Function
        
        ''' <summary>
        ''' Sends the outgoing sErr; the value coming back is obtained through
        ''' EndKontrolaCijena_PopulateGrid's ByRef sErr.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKontrolaCijena_PopulateGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sErr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginKontrolaCijena_PopulateGrid
            Return MyBase.Channel.BeginKontrolaCijena_PopulateGrid(FirmaID, ZagID, sErr, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills the caller's sErr from the reply and returns the DataSet. It must receive the
        ''' IAsyncResult from the Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKontrolaCijena_PopulateGrid(ByRef sErr As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndKontrolaCijena_PopulateGrid
            Return MyBase.Channel.EndKontrolaCijena_PopulateGrid(sErr, result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, ZagID and sErr from indexes 0, 1 and 2. The local sErr is a copy, so any
        ''' Begin-side write to it is not returned to the caller.
        ''' </summary>
        Private Function OnBeginKontrolaCijena_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim sErr As String = CType(inValues(2),String)
            Return Me.BeginKontrolaCijena_PopulateGrid(FirmaID, ZagID, sErr, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sErr starts as the String default, Nothing, and End then overwrites it. The result array
        ''' puts sErr at index 0 and the DataSet at index 1, the order the Completed event args
        ''' receive.
        ''' </summary>
        Private Function OnEndKontrolaCijena_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sErr As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndKontrolaCijena_PopulateGrid(sErr, result)
            Return New Object() {sErr, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KontrolaCijena_PopulateGridCompleted only when a handler is attached, passing the
        ''' results, error, cancel flag and userState through.
        ''' </summary>
        Private Sub OnKontrolaCijena_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.KontrolaCijena_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent KontrolaCijena_PopulateGridCompleted(Me, New KontrolaCijena_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload that takes a userState, passing Nothing. Because sErr is ByVal
        ''' here, the service's error text reaches the caller only through the Completed event's
        ''' results.
        ''' </summary>
        Public Overloads Sub KontrolaCijena_PopulateGridAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sErr As String)
            Me.KontrolaCijena_PopulateGridAsync(FirmaID, ZagID, sErr, Nothing)
        End Sub
        
    End Class
    
End Namespace
