' Forwards invoice and split operations of a WCF service contract to the remote endpoint, through
' the channel that ClientBase manages. Most operations come in three call styles: a blocking call,
' a Begin/End pair on the IAsyncResult pattern, and an event-based Async method. On the
' event-based path, the Async method packs its arguments into an Object array and hands three
' lazily created delegates to ClientBase.InvokeAsync. That base method calls the OnBegin helper to
' unpack the arguments and start the call, then the OnEnd helper to collect the results into an
' array, then the Completed helper to raise the operation's event. Rascjep_OstaliPoProdaji also
' has unwrapped overloads that build a ServisiRequestSaDatum from loose parameters and split the
' ServisiResponse into a ByRef integer and a returned string.
Option Strict On
Option Explicit On


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Blocking call that waits for the service reply and returns its string unchanged.
        ''' ClientBase opens the channel on first use if needed. Faults and communication errors
        ''' from the channel reach the caller as exceptions.
        ''' </summary>
        Public Function Fakture_RazduziHotel(ByVal FirmaID As String, ByVal FazID As Integer, ByVal KontoPar As String) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Fakture_RazduziHotel
            Return MyBase.Channel.Fakture_RazduziHotel(FirmaID, FazID, KontoPar)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced keeps this Begin/End pair out of default IntelliSense lists,
        ''' but callers can still use it. The IAsyncResult returned here must be passed to
        ''' EndFakture_RazduziHotel to obtain the reply string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_RazduziHotel(ByVal FirmaID As String, ByVal FazID As Integer, ByVal KontoPar As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFakture_RazduziHotel
            Return MyBase.Channel.BeginFakture_RazduziHotel(FirmaID, FazID, KontoPar, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call started by BeginFakture_RazduziHotel. It blocks if the reply has not
        ''' arrived yet and rethrows any error the call raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_RazduziHotel(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFakture_RazduziHotel
            Return MyBase.Channel.EndFakture_RazduziHotel(result)
        End Function
        
        ''' <summary>
        ''' Adapter in the shape InvokeAsync expects. inValues is the array built in
        ''' Fakture_RazduziHotelAsync: index 0 is FirmaID, 1 is FazID, 2 is KontoPar. If the packing
        ''' order changes without these reads, the Integer unbox can fail or the two strings are
        ''' silently swapped.
        ''' </summary>
        Private Function OnBeginFakture_RazduziHotel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim KontoPar As String = CType(inValues(2),String)
            Return Me.BeginFakture_RazduziHotel(FirmaID, FazID, KontoPar, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single reply string in a one-element array. InvokeAsync stores that array as
        ''' the Results of the completion arguments, so Results(0) holds the reply.
        ''' </summary>
        Private Function OnEndFakture_RazduziHotel(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_RazduziHotel(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the async call finishes; state is the
        ''' InvokeAsyncCompletedEventArgs it built.
        ''' </summary>
        Private Sub OnFakture_RazduziHotelCompleted(ByVal state As Object)
            ' The event's compiler-generated backing field is Nothing while no handler is
            ' attached. This check skips building typed event args when nobody is listening.
            If (Not (Me.Fakture_RazduziHotelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args as they
                ' are. When the End call threw, Error carries that exception instead of the reply
                ' being usable.
                RaiseEvent Fakture_RazduziHotelCompleted(Me, New LineWin.CloudRMServisi3.Fakture_RazduziHotelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The completed event then cannot
        ''' tell this call apart from others started the same way.
        ''' </summary>
        Public Overloads Sub Fakture_RazduziHotelAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal KontoPar As String)
            Me.Fakture_RazduziHotelAsync(FirmaID, FazID, KontoPar, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once and reports the outcome through
        ''' Fakture_RazduziHotelCompleted. userState comes back as UserState in the event args, so a
        ''' caller with several outstanding calls can match each result to its request.
        ''' </summary>
        Public Overloads Sub Fakture_RazduziHotelAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal KontoPar As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in a field of this
            ' client instance. Later calls reuse the same delegate objects instead of allocating
            ' new ones.
            If (Me.onBeginFakture_RazduziHotelDelegate Is Nothing) Then
                Me.onBeginFakture_RazduziHotelDelegate = AddressOf Me.OnBeginFakture_RazduziHotel
            End If
            If (Me.onEndFakture_RazduziHotelDelegate Is Nothing) Then
                Me.onEndFakture_RazduziHotelDelegate = AddressOf Me.OnEndFakture_RazduziHotel
            End If
            If (Me.onFakture_RazduziHotelCompletedDelegate Is Nothing) Then
                Me.onFakture_RazduziHotelCompletedDelegate = AddressOf Me.OnFakture_RazduziHotelCompleted
            End If
            ' The order of this array is the contract with OnBeginFakture_RazduziHotel: FirmaID,
            ' FazID, KontoPar. For example, a call with FazID 42 boxes 42 at index 1, and the
            ' adapter unboxes it back to Integer.
            MyBase.InvokeAsync(Me.onBeginFakture_RazduziHotelDelegate, New Object() {FirmaID, FazID, KontoPar}, Me.onEndFakture_RazduziHotelDelegate, Me.onFakture_RazduziHotelCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same blocking pattern as Fakture_RazduziHotel, taking only the firm identifier and
        ''' FazID.
        ''' </summary>
        Public Function Fakture_SpojiSrodneStavke(ByVal FirmaID As String, ByVal FazID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Fakture_SpojiSrodneStavke
            Return MyBase.Channel.Fakture_SpojiSrodneStavke(FirmaID, FazID)
        End Function
        
        ''' <summary>
        ''' Starts the operation without blocking. Pass the returned IAsyncResult to
        ''' EndFakture_SpojiSrodneStavke to read the reply string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_SpojiSrodneStavke(ByVal FirmaID As String, ByVal FazID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFakture_SpojiSrodneStavke
            Return MyBase.Channel.BeginFakture_SpojiSrodneStavke(FirmaID, FazID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the reply of the matching Begin call, rethrowing any error it
        ''' raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_SpojiSrodneStavke(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFakture_SpojiSrodneStavke
            Return MyBase.Channel.EndFakture_SpojiSrodneStavke(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array built in Fakture_SpojiSrodneStavkeAsync: index 0 is
        ''' FirmaID, index 1 is the boxed FazID.
        ''' </summary>
        Private Function OnBeginFakture_SpojiSrodneStavke(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFakture_SpojiSrodneStavke(FirmaID, FazID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array, so Results(0) in the completed event is the reply string.
        ''' </summary>
        Private Function OnEndFakture_SpojiSrodneStavke(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_SpojiSrodneStavke(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the event only when handlers exist, passing the base class's completion data
        ''' through unchanged.
        ''' </summary>
        Private Sub OnFakture_SpojiSrodneStavkeCompleted(ByVal state As Object)
            If (Not (Me.Fakture_SpojiSrodneStavkeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_SpojiSrodneStavkeCompleted(Me, New LineWin.CloudRMServisi3.Fakture_SpojiSrodneStavkeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fakture_SpojiSrodneStavkeAsync(ByVal FirmaID As String, ByVal FazID As Integer)
            Me.Fakture_SpojiSrodneStavkeAsync(FirmaID, FazID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup followed by dispatch, the same shape as Fakture_RazduziHotelAsync;
        ''' only two arguments travel in the array.
        ''' </summary>
        Public Overloads Sub Fakture_SpojiSrodneStavkeAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal userState As Object)
            If (Me.onBeginFakture_SpojiSrodneStavkeDelegate Is Nothing) Then
                Me.onBeginFakture_SpojiSrodneStavkeDelegate = AddressOf Me.OnBeginFakture_SpojiSrodneStavke
            End If
            If (Me.onEndFakture_SpojiSrodneStavkeDelegate Is Nothing) Then
                Me.onEndFakture_SpojiSrodneStavkeDelegate = AddressOf Me.OnEndFakture_SpojiSrodneStavke
            End If
            If (Me.onFakture_SpojiSrodneStavkeCompletedDelegate Is Nothing) Then
                Me.onFakture_SpojiSrodneStavkeCompletedDelegate = AddressOf Me.OnFakture_SpojiSrodneStavkeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_SpojiSrodneStavkeDelegate, New Object() {FirmaID, FazID}, Me.onEndFakture_SpojiSrodneStavkeDelegate, Me.onFakture_SpojiSrodneStavkeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' All five arguments pass straight to the channel. NizStavki travels as one string and is
        ''' neither parsed nor checked here, so its format is defined by the service.
        ''' </summary>
        Public Function Fakture_SpojiUFokusiranuStavku(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Fakture_SpojiUFokusiranuStavku
            Return MyBase.Channel.Fakture_SpojiUFokusiranuStavku(FirmaID, FazID, FocusedStaID, NizStavki, VD)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pattern for this operation. The reply is read through
        ''' EndFakture_SpojiUFokusiranuStavku with the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_SpojiUFokusiranuStavku(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFakture_SpojiUFokusiranuStavku
            Return MyBase.Channel.BeginFakture_SpojiUFokusiranuStavku(FirmaID, FazID, FocusedStaID, NizStavki, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching Begin call completes and returns its string, rethrowing any
        ''' error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_SpojiUFokusiranuStavku(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFakture_SpojiUFokusiranuStavku
            Return MyBase.Channel.EndFakture_SpojiUFokusiranuStavku(result)
        End Function
        
        ''' <summary>
        ''' Reads back five values in the order Fakture_SpojiUFokusiranuStavkuAsync packed them. A
        ''' call with FazID 10, FocusedStaID 7 and VD 2 arrives as {FirmaID, 10, 7, NizStavki, 2},
        ''' and indexes 1, 2 and 4 are unboxed to Integer. Swapping two of those positions would not
        ''' fail a cast but would send the wrong numbers.
        ''' </summary>
        Private Function OnBeginFakture_SpojiUFokusiranuStavku(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim FocusedStaID As Integer = CType(inValues(2),Integer)
            Dim NizStavki As String = CType(inValues(3),String)
            Dim VD As Integer = CType(inValues(4),Integer)
            Return Me.BeginFakture_SpojiUFokusiranuStavku(FirmaID, FazID, FocusedStaID, NizStavki, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array; the reply string ends up in Results(0).
        ''' </summary>
        Private Function OnEndFakture_SpojiUFokusiranuStavku(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_SpojiUFokusiranuStavku(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base completion data into the typed args for
        ''' Fakture_SpojiUFokusiranuStavkuCompleted, and only when a handler is attached.
        ''' </summary>
        Private Sub OnFakture_SpojiUFokusiranuStavkuCompleted(ByVal state As Object)
            If (Not (Me.Fakture_SpojiUFokusiranuStavkuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_SpojiUFokusiranuStavkuCompleted(Me, New LineWin.CloudRMServisi3.Fakture_SpojiUFokusiranuStavkuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fakture_SpojiUFokusiranuStavkuAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer)
            Me.Fakture_SpojiUFokusiranuStavkuAsync(FirmaID, FazID, FocusedStaID, NizStavki, VD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns immediately; the outcome arrives through the Completed event on the context
        ''' InvokeAsync captured when the call started.
        ''' </summary>
        Public Overloads Sub Fakture_SpojiUFokusiranuStavkuAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer, ByVal userState As Object)
            If (Me.onBeginFakture_SpojiUFokusiranuStavkuDelegate Is Nothing) Then
                Me.onBeginFakture_SpojiUFokusiranuStavkuDelegate = AddressOf Me.OnBeginFakture_SpojiUFokusiranuStavku
            End If
            If (Me.onEndFakture_SpojiUFokusiranuStavkuDelegate Is Nothing) Then
                Me.onEndFakture_SpojiUFokusiranuStavkuDelegate = AddressOf Me.OnEndFakture_SpojiUFokusiranuStavku
            End If
            If (Me.onFakture_SpojiUFokusiranuStavkuCompletedDelegate Is Nothing) Then
                Me.onFakture_SpojiUFokusiranuStavkuCompletedDelegate = AddressOf Me.OnFakture_SpojiUFokusiranuStavkuCompleted
            End If
            ' The five-element array must keep this order, because
            ' OnBeginFakture_SpojiUFokusiranuStavku reads it by position.
            MyBase.InvokeAsync(Me.onBeginFakture_SpojiUFokusiranuStavkuDelegate, New Object() {FirmaID, FazID, FocusedStaID, NizStavki, VD}, Me.onEndFakture_SpojiUFokusiranuStavkuDelegate, Me.onFakture_SpojiUFokusiranuStavkuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same parameter list as Fakture_SpojiUFokusiranuStavku but calls a separate
        ''' service operation. The client code for the two is shaped alike, but they are not
        ''' interchangeable.
        ''' </summary>
        Public Function Fakture_SpojiSelektirane(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Fakture_SpojiSelektirane
            Return MyBase.Channel.Fakture_SpojiSelektirane(FirmaID, FazID, FocusedStaID, NizStavki, VD)
        End Function
        
        ''' <summary>
        ''' Starts Fakture_SpojiSelektirane without blocking; complete it with
        ''' EndFakture_SpojiSelektirane.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_SpojiSelektirane(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFakture_SpojiSelektirane
            Return MyBase.Channel.BeginFakture_SpojiSelektirane(FirmaID, FazID, FocusedStaID, NizStavki, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the reply string of the matching Begin call, blocking until it is available.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_SpojiSelektirane(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFakture_SpojiSelektirane
            Return MyBase.Channel.EndFakture_SpojiSelektirane(result)
        End Function
        
        ''' <summary>
        ''' Unpacks by position the array built in Fakture_SpojiSelektiraneAsync: indexes 1, 2 and 4
        ''' are Integers, indexes 0 and 3 are strings.
        ''' </summary>
        Private Function OnBeginFakture_SpojiSelektirane(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim FocusedStaID As Integer = CType(inValues(2),Integer)
            Dim NizStavki As String = CType(inValues(3),String)
            Dim VD As Integer = CType(inValues(4),Integer)
            Return Me.BeginFakture_SpojiSelektirane(FirmaID, FazID, FocusedStaID, NizStavki, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reply so that Results(0) in the completed event holds it.
        ''' </summary>
        Private Function OnEndFakture_SpojiSelektirane(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_SpojiSelektirane(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips all work when no handler is attached to Fakture_SpojiSelektiraneCompleted.
        ''' </summary>
        Private Sub OnFakture_SpojiSelektiraneCompleted(ByVal state As Object)
            If (Not (Me.Fakture_SpojiSelektiraneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_SpojiSelektiraneCompleted(Me, New LineWin.CloudRMServisi3.Fakture_SpojiSelektiraneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fakture_SpojiSelektiraneAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer)
            Me.Fakture_SpojiSelektiraneAsync(FirmaID, FazID, FocusedStaID, NizStavki, VD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate dispatch as the other Async methods. userState is carried through to
        ''' the event args unchanged.
        ''' </summary>
        Public Overloads Sub Fakture_SpojiSelektiraneAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal FocusedStaID As Integer, ByVal NizStavki As String, ByVal VD As Integer, ByVal userState As Object)
            If (Me.onBeginFakture_SpojiSelektiraneDelegate Is Nothing) Then
                Me.onBeginFakture_SpojiSelektiraneDelegate = AddressOf Me.OnBeginFakture_SpojiSelektirane
            End If
            If (Me.onEndFakture_SpojiSelektiraneDelegate Is Nothing) Then
                Me.onEndFakture_SpojiSelektiraneDelegate = AddressOf Me.OnEndFakture_SpojiSelektirane
            End If
            If (Me.onFakture_SpojiSelektiraneCompletedDelegate Is Nothing) Then
                Me.onFakture_SpojiSelektiraneCompletedDelegate = AddressOf Me.OnFakture_SpojiSelektiraneCompleted
            End If
            ' Argument order here matches the reads in OnBeginFakture_SpojiSelektirane.
            MyBase.InvokeAsync(Me.onBeginFakture_SpojiSelektiraneDelegate, New Object() {FirmaID, FazID, FocusedStaID, NizStavki, VD}, Me.onEndFakture_SpojiSelektiraneDelegate, Me.onFakture_SpojiSelektiraneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking only FirmaID and FazID. The string reply is returned exactly as the
        ''' service sent it.
        ''' </summary>
        Public Function Fakture_SpojiIsteSifre(ByVal FirmaID As String, ByVal FazID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Fakture_SpojiIsteSifre
            Return MyBase.Channel.Fakture_SpojiIsteSifre(FirmaID, FazID)
        End Function
        
        ''' <summary>
        ''' Begin half for this operation; pair it with EndFakture_SpojiIsteSifre.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_SpojiIsteSifre(ByVal FirmaID As String, ByVal FazID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFakture_SpojiIsteSifre
            Return MyBase.Channel.BeginFakture_SpojiIsteSifre(FirmaID, FazID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call, blocking if needed, and rethrows any error from the service call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_SpojiIsteSifre(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFakture_SpojiIsteSifre
            Return MyBase.Channel.EndFakture_SpojiIsteSifre(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is FazID, matching the array built in
        ''' Fakture_SpojiIsteSifreAsync.
        ''' </summary>
        Private Function OnBeginFakture_SpojiIsteSifre(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFakture_SpojiIsteSifre(FirmaID, FazID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single-element array places the reply at Results(0) of the completion data.
        ''' </summary>
        Private Function OnEndFakture_SpojiIsteSifre(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_SpojiIsteSifre(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_SpojiIsteSifreCompleted with the copied completion data, and only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnFakture_SpojiIsteSifreCompleted(ByVal state As Object)
            If (Not (Me.Fakture_SpojiIsteSifreCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_SpojiIsteSifreCompleted(Me, New LineWin.CloudRMServisi3.Fakture_SpojiIsteSifreCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fakture_SpojiIsteSifreAsync(ByVal FirmaID As String, ByVal FazID As Integer)
            Me.Fakture_SpojiIsteSifreAsync(FirmaID, FazID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use, then lets InvokeAsync run begin, end and
        ''' completion in that order.
        ''' </summary>
        Public Overloads Sub Fakture_SpojiIsteSifreAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal userState As Object)
            If (Me.onBeginFakture_SpojiIsteSifreDelegate Is Nothing) Then
                Me.onBeginFakture_SpojiIsteSifreDelegate = AddressOf Me.OnBeginFakture_SpojiIsteSifre
            End If
            If (Me.onEndFakture_SpojiIsteSifreDelegate Is Nothing) Then
                Me.onEndFakture_SpojiIsteSifreDelegate = AddressOf Me.OnEndFakture_SpojiIsteSifre
            End If
            If (Me.onFakture_SpojiIsteSifreCompletedDelegate Is Nothing) Then
                Me.onFakture_SpojiIsteSifreCompletedDelegate = AddressOf Me.OnFakture_SpojiIsteSifreCompleted
            End If
            ' Two-element argument array whose order must match OnBeginFakture_SpojiIsteSifre.
            MyBase.InvokeAsync(Me.onBeginFakture_SpojiIsteSifreDelegate, New Object() {FirmaID, FazID}, Me.onEndFakture_SpojiIsteSifreDelegate, Me.onFakture_SpojiIsteSifreCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form, where request and response are wrapper objects rather than loose
        ''' parameters. It is hidden from default IntelliSense in favour of the unwrapped overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Rascjep_OstaliPoProdaji(ByVal request As LineWin.CloudRMServisi3.ServisiRequestSaDatum) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Rascjep_OstaliPoProdaji
            Return MyBase.Channel.Rascjep_OstaliPoProdaji(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped form. It copies the four parameters into a new ServisiRequestSaDatum, calls
        ''' the wrapper operation, and then splits the ServisiResponse: odgovor goes into the ByRef
        ''' argument and SMessgae is returned.
        ''' </summary>
        Public Function Rascjep_OstaliPoProdaji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByRef odgovor As Integer) As String
            Dim request As LineWin.CloudRMServisi3.ServisiRequestSaDatum = New LineWin.CloudRMServisi3.ServisiRequestSaDatum()
            request.FirmaID = FirmaID
            request.ZagID = ZagID
            request.Skladiste = Skladiste
            request.Datum_NaDan = Datum_NaDan
            ' The cast to the interface selects the request-taking member explicitly, and that
            ' member forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).Rascjep_OstaliPoProdaji(request)
            ' One reply yields two results for the caller: the integer through the ByRef argument
            ' and the message string as the return value.
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_OstaliPoProdaji(ByVal request As LineWin.CloudRMServisi3.ServisiRequestSaDatum, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginRascjep_OstaliPoProdaji
            Return MyBase.Channel.BeginRascjep_OstaliPoProdaji(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Async counterpart of the unwrapped overload. It builds the request the same way and
        ''' starts the wrapper Begin. Finish with the EndRascjep_OstaliPoProdaji overload that takes
        ''' ByRef odgovor to get the same split.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_OstaliPoProdaji(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRMServisi3.ServisiRequestSaDatum = New LineWin.CloudRMServisi3.ServisiRequestSaDatum()
            request.FirmaID = FirmaID
            request.ZagID = ZagID
            request.Skladiste = Skladiste
            request.Datum_NaDan = Datum_NaDan
            ' Goes through the interface member so that the request-based Begin, not this
            ' overload, reaches the channel.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginRascjep_OstaliPoProdaji(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_OstaliPoProdaji(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ServisiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndRascjep_OstaliPoProdaji
            Return MyBase.Channel.EndRascjep_OstaliPoProdaji(result)
        End Function
        
        ''' <summary>
        ''' Completes the call and splits the response exactly as the blocking unwrapped overload
        ''' does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_OstaliPoProdaji(ByVal result As System.IAsyncResult, ByRef odgovor As Integer) As String
            ' Blocks until the reply is available and rethrows any error before either result is
            ' assigned.
            Dim retVal As LineWin.CloudRMServisi3.ServisiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndRascjep_OstaliPoProdaji(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Unboxes four values in the order Rascjep_OstaliPoProdajiAsync packed them, with the Date
        ''' at index 3. It then calls the unwrapped Begin overload, which builds the request object.
        ''' </summary>
        Private Function OnBeginRascjep_OstaliPoProdaji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Skladiste As Integer = CType(inValues(2),Integer)
            Dim Datum_NaDan As Date = CType(inValues(3),Date)
            Return Me.BeginRascjep_OstaliPoProdaji(FirmaID, ZagID, Skladiste, Datum_NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the Fakture helpers, this returns two results rather than one.
        ''' </summary>
        Private Function OnEndRascjep_OstaliPoProdaji(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, 0 for Integer. This
            ' gives the ByRef variable a value before the End call overwrites it.
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndRascjep_OstaliPoProdaji(result, odgovor)
            ' Order is odgovor first and the message second, so Results(0) is the integer and
            ' Results(1) is the string. A reply with odgovor 3 yields {3, SMessgae}, and anything
            ' reading e.Results by position depends on this order.
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the two-element Results in the typed args, and only when
        ''' Rascjep_OstaliPoProdajiCompleted has a handler.
        ''' </summary>
        Private Sub OnRascjep_OstaliPoProdajiCompleted(ByVal state As Object)
            If (Not (Me.Rascjep_OstaliPoProdajiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Rascjep_OstaliPoProdajiCompleted(Me, New LineWin.CloudRMServisi3.Rascjep_OstaliPoProdajiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so results of calls started this way cannot be told apart
        ''' by UserState.
        ''' </summary>
        Public Overloads Sub Rascjep_OstaliPoProdajiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date)
            Me.Rascjep_OstaliPoProdajiAsync(FirmaID, ZagID, Skladiste, Datum_NaDan, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate dispatch as the Fakture methods, but the end delegate produces two
        ''' results.
        ''' </summary>
        Public Overloads Sub Rascjep_OstaliPoProdajiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Skladiste As Integer, ByVal Datum_NaDan As Date, ByVal userState As Object)
            If (Me.onBeginRascjep_OstaliPoProdajiDelegate Is Nothing) Then
                Me.onBeginRascjep_OstaliPoProdajiDelegate = AddressOf Me.OnBeginRascjep_OstaliPoProdaji
            End If
            If (Me.onEndRascjep_OstaliPoProdajiDelegate Is Nothing) Then
                Me.onEndRascjep_OstaliPoProdajiDelegate = AddressOf Me.OnEndRascjep_OstaliPoProdaji
            End If
            If (Me.onRascjep_OstaliPoProdajiCompletedDelegate Is Nothing) Then
                Me.onRascjep_OstaliPoProdajiCompletedDelegate = AddressOf Me.OnRascjep_OstaliPoProdajiCompleted
            End If
            ' Four-element array {FirmaID, ZagID, Skladiste, Datum_NaDan}. Datum_NaDan is boxed as
            ' a Date and unboxed at index 3 in OnBeginRascjep_OstaliPoProdaji.
            MyBase.InvokeAsync(Me.onBeginRascjep_OstaliPoProdajiDelegate, New Object() {FirmaID, ZagID, Skladiste, Datum_NaDan}, Me.onEndRascjep_OstaliPoProdajiDelegate, Me.onRascjep_OstaliPoProdajiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends a whole DataSet, which is serialized into the request, so the request grows with
        ''' the size of xDS. Skladiste and VD are Short here, unlike the Integer parameters of the
        ''' other operations.
        ''' </summary>
        Public Function Rascjep_Transformacija(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal xDS As System.Data.DataSet, ByVal NaDan As Date, ByVal poNCCjenovnik As Boolean) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Rascjep_Transformacija
            Return MyBase.Channel.Rascjep_Transformacija(FirmaID, Skladiste, VD, xDS, NaDan, poNCCjenovnik)
        End Function
        
        ''' <summary>
        ''' Begin half for Rascjep_Transformacija. The DataSet is serialized when the call starts,
        ''' and the reply is read through EndRascjep_Transformacija.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRascjep_Transformacija(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal xDS As System.Data.DataSet, ByVal NaDan As Date, ByVal poNCCjenovnik As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginRascjep_Transformacija
            Return MyBase.Channel.BeginRascjep_Transformacija(FirmaID, Skladiste, VD, xDS, NaDan, poNCCjenovnik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the matching Begin call completes and returns the service's string,
        ''' rethrowing any error it raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRascjep_Transformacija(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndRascjep_Transformacija
            Return MyBase.Channel.EndRascjep_Transformacija(result)
        End Function
    End Class
    
End Namespace
