' Implements part of a WCF client proxy for a remote service contract. Each operation is offered
' three ways: as a blocking call, as a Begin/End pair over the IAsyncResult pattern, and as an
' event-based XxxAsync call with a matching Completed event. The blocking and Begin/End members
' forward straight to the channel that ClientBase holds. The XxxAsync members create three
' delegates per operation on first use and hand them to ClientBase.InvokeAsync. InvokeAsync calls
' the OnBegin delegate with a packed argument array, then the OnEnd delegate to turn the reply
' into an object array, and finally the OnCompleted delegate, which raises the public event.
' Operations whose replies carry ByRef values go through request and response wrapper objects,
' copied to and from the caller's flat parameters.
Option Strict On
Option Explicit On

Imports System

Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Last step of the InvokeAsync chain for the Inventure CSV import. ClientBase passes its
        ''' own completed-args object as state, carrying the Results array built by the end
        ''' delegate, any Error, the Cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnInventure_ImportCSVCompleted(ByVal state As Object)
            ' Inventure_ImportCSVCompletedEvent is the backing field Visual Basic creates for the
            ' event. Nothing means no handler is attached, so the cast and the allocation of the
            ' args object are skipped.
            If (Not (Me.Inventure_ImportCSVCompletedEvent) Is Nothing) Then
                ' The cast relies on ClientBase handing this callback its
                ' InvokeAsyncCompletedEventArgs. Under Option Strict, any other state type would
                ' throw InvalidCastException here.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' The four values are copied unchanged into the operation's own args type.
                ' Handlers should test Error and Cancelled first, because after a failed call
                ' Results carries no reply.
                RaiseEvent Inventure_ImportCSVCompleted(Me, New Inventure_ImportCSVCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot use the state to tell apart several
        ''' pending calls of this operation.
        ''' </summary>
        Public Overloads Sub Inventure_ImportCSVAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet)
            Me.Inventure_ImportCSVAsync(FirmaID, ZagID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns without waiting. FirmaID, ZagID and DS travel as an Object array whose positions
        ''' must match what the begin callback reads back by index.
        ''' </summary>
        Public Overloads Sub Inventure_ImportCSVAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            ' Each delegate is built only the first time this operation is started on this client
            ' instance; later calls reuse the cached one instead of allocating new delegates.
            If (Me.onBeginInventure_ImportCSVDelegate Is Nothing) Then
                Me.onBeginInventure_ImportCSVDelegate = AddressOf Me.OnBeginInventure_ImportCSV
            End If
            If (Me.onEndInventure_ImportCSVDelegate Is Nothing) Then
                Me.onEndInventure_ImportCSVDelegate = AddressOf Me.OnEndInventure_ImportCSV
            End If
            If (Me.onInventure_ImportCSVCompletedDelegate Is Nothing) Then
                Me.onInventure_ImportCSVCompletedDelegate = AddressOf Me.OnInventure_ImportCSVCompleted
            End If
            ' ClientBase runs the begin delegate, then the end delegate when the reply arrives,
            ' then posts the completed delegate. Exceptions thrown while ending the call reach
            ' handlers as the Completed event's Error, not the caller of this method.
            MyBase.InvokeAsync(Me.onBeginInventure_ImportCSVDelegate, New Object() {FirmaID, ZagID, DS}, Me.onEndInventure_ImportCSVDelegate, Me.onInventure_ImportCSVCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service answers and returns its String reply. Faults and communication
        ''' errors propagate to the caller as exceptions.
        ''' </summary>
        Public Function PomDok_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iNacin As Short, ByVal DSStavke As System.Data.DataSet) As String Implements ICloudRMServisi3.PomDok_ImportCSV
            Return MyBase.Channel.PomDok_ImportCSV(FirmaID, ZagID, iNacin, DSStavke)
        End Function
        
        ''' <summary>
        ''' Hidden from default IntelliSense listings. Every Begin call needs one matching
        ''' EndPomDok_ImportCSV call with the IAsyncResult it returns; the event-based path makes
        ''' that call itself in OnEndPomDok_ImportCSV.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_ImportCSV(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iNacin As Short, ByVal DSStavke As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi3.BeginPomDok_ImportCSV
            Return MyBase.Channel.BeginPomDok_ImportCSV(FirmaID, ZagID, iNacin, DSStavke, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_ImportCSV(ByVal result As System.IAsyncResult) As String Implements ICloudRMServisi3.EndPomDok_ImportCSV
            ' Waits if the operation is still running, and rethrows any fault raised by the remote
            ' call.
            Return MyBase.Channel.EndPomDok_ImportCSV(result)
        End Function
        
        ''' <summary>
        ''' Begin callback for InvokeAsync. It reads FirmaID from position 0, ZagID from 1, iNacin
        ''' from 2 and DSStavke from 3, exactly as PomDok_ImportCSVAsync packs them. Reordering
        ''' either side feeds wrong values or makes a conversion fail.
        ''' </summary>
        Private Function OnBeginPomDok_ImportCSV(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim zagID As Integer = CType(inValues(1),Integer)
            ' PomDok_ImportCSVAsync boxes iNacin as a Short, so this conversion is a plain unbox;
            ' the service parameter is Short, not Integer.
            Dim iNacin As Short = CType(inValues(2),Short)
            Dim DSStavke As System.Data.DataSet = CType(inValues(3),System.Data.DataSet)
            Return Me.BeginPomDok_ImportCSV(firmaID, zagID, iNacin, DSStavke, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End callback. It wraps the single String reply into a one-element array, which
        ''' ClientBase later exposes as e.Results to OnPomDok_ImportCSVCompleted.
        ''' </summary>
        Private Function OnEndPomDok_ImportCSV(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPomDok_ImportCSV(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPomDok_ImportCSVCompleted(ByVal state As Object)
            ' Checks for attached handlers first, so nothing is built when no one listens.
            If (Not (Me.PomDok_ImportCSVCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_ImportCSVCompleted(Me, New PomDok_ImportCSVCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; completion handlers receive Nothing as UserState.
        ''' </summary>
        Public Overloads Sub PomDok_ImportCSVAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iNacin As Short, ByVal DSStavke As System.Data.DataSet)
            Me.PomDok_ImportCSVAsync(FirmaID, ZagID, iNacin, DSStavke, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs four arguments, including the Short iNacin, in the order OnBeginPomDok_ImportCSV
        ''' expects.
        ''' </summary>
        Public Overloads Sub PomDok_ImportCSVAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal iNacin As Short, ByVal DSStavke As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginPomDok_ImportCSVDelegate Is Nothing) Then
                Me.onBeginPomDok_ImportCSVDelegate = AddressOf Me.OnBeginPomDok_ImportCSV
            End If
            If (Me.onEndPomDok_ImportCSVDelegate Is Nothing) Then
                Me.onEndPomDok_ImportCSVDelegate = AddressOf Me.OnEndPomDok_ImportCSV
            End If
            If (Me.onPomDok_ImportCSVCompletedDelegate Is Nothing) Then
                Me.onPomDok_ImportCSVCompletedDelegate = AddressOf Me.OnPomDok_ImportCSVCompleted
            End If
            ' Starts the call and returns at once; the outcome arrives only through
            ' PomDok_ImportCSVCompleted.
            MyBase.InvokeAsync(Me.onBeginPomDok_ImportCSVDelegate, New Object() {FirmaID, ZagID, iNacin, DSStavke}, Me.onEndPomDok_ImportCSVDelegate, Me.onPomDok_ImportCSVCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet built by the service for the given FirmaID and
        ''' Skladiste.
        ''' </summary>
        Public Function Oboji_BezStanja(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet Implements ICloudRMServisi3.Oboji_BezStanja
            Return MyBase.Channel.Oboji_BezStanja(FirmaID, Skladiste)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOboji_BezStanja(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi3.BeginOboji_BezStanja
            ' The caller's callback and asyncState are passed through unchanged, so the callback
            ' receives the same IAsyncResult that must later go to EndOboji_BezStanja.
            Return MyBase.Channel.BeginOboji_BezStanja(FirmaID, Skladiste, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOboji_BezStanja(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi3.EndOboji_BezStanja
            ' Returns the DataSet carried by the reply, waiting first if the call has not
            ' finished.
            Return MyBase.Channel.EndOboji_BezStanja(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID from position 0 and Skladiste from position 1 of the array built in
        ''' Oboji_BezStanjaAsync.
        ''' </summary>
        Private Function OnBeginOboji_BezStanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            Return Me.BeginOboji_BezStanja(FirmaID, Skladiste, callback, asyncState)
        End Function
        
        Private Function OnEndOboji_BezStanja(ByVal result As System.IAsyncResult) As Object()
            ' The DataSet is placed in the array as received. A Nothing reply stays Nothing at
            ' index 0 of e.Results.
            Dim retVal As System.Data.DataSet = Me.EndOboji_BezStanja(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnOboji_BezStanjaCompleted(ByVal state As Object)
            ' Skips raising when no handler is attached to Oboji_BezStanjaCompleted.
            If (Not (Me.Oboji_BezStanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Oboji_BezStanjaCompleted(Me, New Oboji_BezStanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Oboji_BezStanjaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer)
            Me.Oboji_BezStanjaAsync(FirmaID, Skladiste, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other XxxAsync members, but keyed to this operation's
        ''' own cached fields, so operations never share begin, end or completed delegates.
        ''' </summary>
        Public Overloads Sub Oboji_BezStanjaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal userState As Object)
            If (Me.onBeginOboji_BezStanjaDelegate Is Nothing) Then
                Me.onBeginOboji_BezStanjaDelegate = AddressOf Me.OnBeginOboji_BezStanja
            End If
            If (Me.onEndOboji_BezStanjaDelegate Is Nothing) Then
                Me.onEndOboji_BezStanjaDelegate = AddressOf Me.OnEndOboji_BezStanja
            End If
            If (Me.onOboji_BezStanjaCompletedDelegate Is Nothing) Then
                Me.onOboji_BezStanjaCompletedDelegate = AddressOf Me.OnOboji_BezStanjaCompleted
            End If
            ' Two arguments are packed: FirmaID first, Skladiste second.
            MyBase.InvokeAsync(Me.onBeginOboji_BezStanjaDelegate, New Object() {FirmaID, Skladiste}, Me.onEndOboji_BezStanjaDelegate, Me.onOboji_BezStanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's String reply for the given FirmaID and SkladID.
        ''' </summary>
        Public Function Cjenovnik_DeAktiviraj_BezPrometa(ByVal FirmaID As String, ByVal SkladID As Integer) As String Implements ICloudRMServisi3.Cjenovnik_DeAktiviraj_BezPrometa
            Return MyBase.Channel.Cjenovnik_DeAktiviraj_BezPrometa(FirmaID, SkladID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCjenovnik_DeAktiviraj_BezPrometa(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi3.BeginCjenovnik_DeAktiviraj_BezPrometa
            ' Passes the callback and asyncState through to the channel untouched.
            Return MyBase.Channel.BeginCjenovnik_DeAktiviraj_BezPrometa(FirmaID, SkladID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCjenovnik_DeAktiviraj_BezPrometa(ByVal result As System.IAsyncResult) As String Implements ICloudRMServisi3.EndCjenovnik_DeAktiviraj_BezPrometa
            ' Must receive the IAsyncResult from BeginCjenovnik_DeAktiviraj_BezPrometa; it waits
            ' for completion if needed.
            Return MyBase.Channel.EndCjenovnik_DeAktiviraj_BezPrometa(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and SkladID from index 1, mirroring the array in
        ''' Cjenovnik_DeAktiviraj_BezPrometaAsync.
        ''' </summary>
        Private Function OnBeginCjenovnik_DeAktiviraj_BezPrometa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SkladID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCjenovnik_DeAktiviraj_BezPrometa(FirmaID, SkladID, callback, asyncState)
        End Function
        
        Private Function OnEndCjenovnik_DeAktiviraj_BezPrometa(ByVal result As System.IAsyncResult) As Object()
            ' The String reply becomes the only element of e.Results.
            Dim retVal As String = Me.EndCjenovnik_DeAktiviraj_BezPrometa(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCjenovnik_DeAktiviraj_BezPrometaCompleted(ByVal state As Object)
            ' Raises Cjenovnik_DeAktiviraj_BezPrometaCompleted only when a handler is attached.
            If (Not (Me.Cjenovnik_DeAktiviraj_BezPrometaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Cjenovnik_DeAktiviraj_BezPrometaCompleted(Me, New Cjenovnik_DeAktiviraj_BezPrometaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Cjenovnik_DeAktiviraj_BezPrometaAsync(ByVal FirmaID As String, ByVal SkladID As Integer)
            Me.Cjenovnik_DeAktiviraj_BezPrometaAsync(FirmaID, SkladID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three cached delegates belong to this operation only; the BezStanja variant below
        ''' keeps its own set.
        ''' </summary>
        Public Overloads Sub Cjenovnik_DeAktiviraj_BezPrometaAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal userState As Object)
            If (Me.onBeginCjenovnik_DeAktiviraj_BezPrometaDelegate Is Nothing) Then
                Me.onBeginCjenovnik_DeAktiviraj_BezPrometaDelegate = AddressOf Me.OnBeginCjenovnik_DeAktiviraj_BezPrometa
            End If
            If (Me.onEndCjenovnik_DeAktiviraj_BezPrometaDelegate Is Nothing) Then
                Me.onEndCjenovnik_DeAktiviraj_BezPrometaDelegate = AddressOf Me.OnEndCjenovnik_DeAktiviraj_BezPrometa
            End If
            If (Me.onCjenovnik_DeAktiviraj_BezPrometaCompletedDelegate Is Nothing) Then
                Me.onCjenovnik_DeAktiviraj_BezPrometaCompletedDelegate = AddressOf Me.OnCjenovnik_DeAktiviraj_BezPrometaCompleted
            End If
            ' Starts the call and returns at once; the String reply reaches handlers through the
            ' Completed event.
            MyBase.InvokeAsync(Me.onBeginCjenovnik_DeAktiviraj_BezPrometaDelegate, New Object() {FirmaID, SkladID}, Me.onEndCjenovnik_DeAktiviraj_BezPrometaDelegate, Me.onCjenovnik_DeAktiviraj_BezPrometaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same signature and String reply as the BezPrometa variant, but it calls a separate
        ''' operation on the channel.
        ''' </summary>
        Public Function Cjenovnik_DeAktiviraj_BezStanja(ByVal FirmaID As String, ByVal SkladID As Integer) As String Implements ICloudRMServisi3.Cjenovnik_DeAktiviraj_BezStanja
            Return MyBase.Channel.Cjenovnik_DeAktiviraj_BezStanja(FirmaID, SkladID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCjenovnik_DeAktiviraj_BezStanja(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi3.BeginCjenovnik_DeAktiviraj_BezStanja
            ' Passes the callback and asyncState through to the channel untouched.
            Return MyBase.Channel.BeginCjenovnik_DeAktiviraj_BezStanja(FirmaID, SkladID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCjenovnik_DeAktiviraj_BezStanja(ByVal result As System.IAsyncResult) As String Implements ICloudRMServisi3.EndCjenovnik_DeAktiviraj_BezStanja
            ' Pairs with BeginCjenovnik_DeAktiviraj_BezStanja through the returned IAsyncResult.
            Return MyBase.Channel.EndCjenovnik_DeAktiviraj_BezStanja(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and SkladID from index 1 of the packed argument array.
        ''' </summary>
        Private Function OnBeginCjenovnik_DeAktiviraj_BezStanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SkladID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCjenovnik_DeAktiviraj_BezStanja(FirmaID, SkladID, callback, asyncState)
        End Function
        
        Private Function OnEndCjenovnik_DeAktiviraj_BezStanja(ByVal result As System.IAsyncResult) As Object()
            ' Wraps the String reply as the single element of e.Results.
            Dim retVal As String = Me.EndCjenovnik_DeAktiviraj_BezStanja(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnCjenovnik_DeAktiviraj_BezStanjaCompleted(ByVal state As Object)
            ' Skips building the args object when no handler is attached.
            If (Not (Me.Cjenovnik_DeAktiviraj_BezStanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Cjenovnik_DeAktiviraj_BezStanjaCompleted(Me, New Cjenovnik_DeAktiviraj_BezStanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Cjenovnik_DeAktiviraj_BezStanjaAsync(ByVal FirmaID As String, ByVal SkladID As Integer)
            Me.Cjenovnik_DeAktiviraj_BezStanjaAsync(FirmaID, SkladID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates this operation's delegates and then hands the call to ClientBase.
        ''' </summary>
        Public Overloads Sub Cjenovnik_DeAktiviraj_BezStanjaAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal userState As Object)
            If (Me.onBeginCjenovnik_DeAktiviraj_BezStanjaDelegate Is Nothing) Then
                Me.onBeginCjenovnik_DeAktiviraj_BezStanjaDelegate = AddressOf Me.OnBeginCjenovnik_DeAktiviraj_BezStanja
            End If
            If (Me.onEndCjenovnik_DeAktiviraj_BezStanjaDelegate Is Nothing) Then
                Me.onEndCjenovnik_DeAktiviraj_BezStanjaDelegate = AddressOf Me.OnEndCjenovnik_DeAktiviraj_BezStanja
            End If
            If (Me.onCjenovnik_DeAktiviraj_BezStanjaCompletedDelegate Is Nothing) Then
                Me.onCjenovnik_DeAktiviraj_BezStanjaCompletedDelegate = AddressOf Me.OnCjenovnik_DeAktiviraj_BezStanjaCompleted
            End If
            ' FirmaID and SkladID are packed in the order OnBeginCjenovnik_DeAktiviraj_BezStanja
            ' unpacks them.
            MyBase.InvokeAsync(Me.onBeginCjenovnik_DeAktiviraj_BezStanjaDelegate, New Object() {FirmaID, SkladID}, Me.onEndCjenovnik_DeAktiviraj_BezStanjaDelegate, Me.onCjenovnik_DeAktiviraj_BezStanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet to the service and returns its String reply, blocking until the reply
        ''' arrives.
        ''' </summary>
        Public Function Barkodovi_ImportDT(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements ICloudRMServisi3.Barkodovi_ImportDT
            Return MyBase.Channel.Barkodovi_ImportDT(FirmaID, DS)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBarkodovi_ImportDT(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi3.BeginBarkodovi_ImportDT
            ' The DataSet goes to the channel together with the caller's callback and asyncState.
            Return MyBase.Channel.BeginBarkodovi_ImportDT(FirmaID, DS, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBarkodovi_ImportDT(ByVal result As System.IAsyncResult) As String Implements ICloudRMServisi3.EndBarkodovi_ImportDT
            ' Returns the String reply for the IAsyncResult from BeginBarkodovi_ImportDT.
            Return MyBase.Channel.EndBarkodovi_ImportDT(result)
        End Function
        
        ''' <summary>
        ''' FirmaID sits at index 0 and the DataSet at index 1 of the array built in
        ''' Barkodovi_ImportDTAsync.
        ''' </summary>
        Private Function OnBeginBarkodovi_ImportDT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Return Me.BeginBarkodovi_ImportDT(FirmaID, DS, callback, asyncState)
        End Function
        
        Private Function OnEndBarkodovi_ImportDT(ByVal result As System.IAsyncResult) As Object()
            ' The String reply becomes the only element of e.Results.
            Dim retVal As String = Me.EndBarkodovi_ImportDT(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnBarkodovi_ImportDTCompleted(ByVal state As Object)
            ' Raises Barkodovi_ImportDTCompleted only when a handler is attached.
            If (Not (Me.Barkodovi_ImportDTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Barkodovi_ImportDTCompleted(Me, New Barkodovi_ImportDTCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Barkodovi_ImportDTAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
            Me.Barkodovi_ImportDTAsync(FirmaID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up this operation's three delegates on first use, then starts the call.
        ''' </summary>
        Public Overloads Sub Barkodovi_ImportDTAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginBarkodovi_ImportDTDelegate Is Nothing) Then
                Me.onBeginBarkodovi_ImportDTDelegate = AddressOf Me.OnBeginBarkodovi_ImportDT
            End If
            If (Me.onEndBarkodovi_ImportDTDelegate Is Nothing) Then
                Me.onEndBarkodovi_ImportDTDelegate = AddressOf Me.OnEndBarkodovi_ImportDT
            End If
            If (Me.onBarkodovi_ImportDTCompletedDelegate Is Nothing) Then
                Me.onBarkodovi_ImportDTCompletedDelegate = AddressOf Me.OnBarkodovi_ImportDTCompleted
            End If
            ' Returns immediately; the DataSet travels inside the Object array until the begin
            ' callback reads it back.
            MyBase.InvokeAsync(Me.onBeginBarkodovi_ImportDTDelegate, New Object() {FirmaID, DS}, Me.onEndBarkodovi_ImportDTDelegate, Me.onBarkodovi_ImportDTCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member that takes and returns wrapper objects. The reply carries more than one
        ''' value: the byte result plus isZip and sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SQLExportPivot_Procedura_Byte(ByVal request As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteRequest) As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.SQLExportPivot_Procedura_Byte
            ' Forwards the whole request object to the channel and returns the whole response
            ' object.
            Return MyBase.Channel.SQLExportPivot_Procedura_Byte(request)
        End Function
        
        ''' <summary>
        ''' Flat-parameter form for callers. isZip and sMessage are ByRef, so they are both sent to
        ''' the service and overwritten with the values in the reply.
        ''' </summary>
        Public Function SQLExportPivot_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef isZip As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteRequest = New LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteRequest()
            inValue.FirmaID = FirmaID
            inValue.Procedura = Procedura
            inValue.DSPars = DSPars
            ' The caller's current isZip and sMessage are copied into the request, so they are
            ' inputs to the service as well as outputs.
            inValue.isZip = isZip
            inValue.sMessage = sMessage
            ' Calling through the interface lands in the request-wrapper implementation above,
            ' which forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).SQLExportPivot_Procedura_Byte(inValue)
            ' If the caller passed isZip False and the response holds True, the caller's variable
            ' becomes True after this line. sMessage is overwritten the same way, even to Nothing
            ' if the response holds Nothing.
            isZip = retVal.isZip
            sMessage = retVal.sMessage
            ' The byte array is the operation result proper, separate from the two ByRef values.
            Return retVal.SQLExportPivot_Procedura_ByteResult
        End Function
        
        ''' <summary>
        ''' Wrapper-based Begin member of the interface. It needs a fully built request object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSQLExportPivot_Procedura_Byte(ByVal request As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginSQLExportPivot_Procedura_Byte
            Return MyBase.Channel.BeginSQLExportPivot_Procedura_Byte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request object from flat arguments. isZip and sMessage are ByVal here,
        ''' because their reply values can only come back through the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportPivot_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteRequest = New LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteRequest()
            inValue.FirmaID = FirmaID
            inValue.Procedura = Procedura
            inValue.DSPars = DSPars
            inValue.isZip = isZip
            inValue.sMessage = sMessage
            ' Routes through the interface member so the channel receives the wrapper request.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginSQLExportPivot_Procedura_Byte(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSQLExportPivot_Procedura_Byte(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndSQLExportPivot_Procedura_Byte
            ' Returns the full response object; the flat overload below unpacks it.
            Return MyBase.Channel.EndSQLExportPivot_Procedura_Byte(result)
        End Function
        
        ''' <summary>
        ''' Flat End form. It copies isZip and sMessage from the response into the caller's
        ''' variables and returns the byte result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportPivot_Procedura_Byte(ByVal result As System.IAsyncResult, ByRef isZip As Boolean, ByRef sMessage As String) As Byte()
            ' Must receive the IAsyncResult produced by either Begin overload, since both reach
            ' the same channel call.
            Dim retVal As LineWin.CloudRMServisi3.SQLExportPivot_Procedura_ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndSQLExportPivot_Procedura_Byte(result)
            isZip = retVal.isZip
            sMessage = retVal.sMessage
            Return retVal.SQLExportPivot_Procedura_ByteResult
        End Function
        
        ''' <summary>
        ''' Unpacks five arguments in the order SQLExportPivot_Procedura_ByteAsync packs them:
        ''' FirmaID, Procedura, DSPars, isZip, sMessage.
        ''' </summary>
        Private Function OnBeginSQLExportPivot_Procedura_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Procedura As String = CType(inValues(1),String)
            Dim DSPars As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' isZip was boxed as a Boolean when the array was built, so this conversion is a plain
            ' unbox.
            Dim isZip As Boolean = CType(inValues(3),Boolean)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginSQLExportPivot_Procedura_Byte(FirmaID, Procedura, DSPars, isZip, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndSQLExportPivot_Procedura_Byte(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives False for Boolean and Nothing for String, so
            ' both locals are assigned before being passed ByRef.
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' The End call overwrites both locals with the values from the reply.
            Dim retVal() As Byte = Me.EndSQLExportPivot_Procedura_Byte(result, isZip, sMessage)
            ' The order is isZip, sMessage, then the bytes, so in e.Results index 0 is the flag,
            ' index 1 the message and index 2 the byte result.
            Return New Object() {isZip, sMessage, retVal}
        End Function
        
        Private Sub OnSQLExportPivot_Procedura_ByteCompleted(ByVal state As Object)
            ' Skips raising when no handler is attached to SQLExportPivot_Procedura_ByteCompleted.
            If (Not (Me.SQLExportPivot_Procedura_ByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportPivot_Procedura_ByteCompleted(Me, New SQLExportPivot_Procedura_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_Procedura_ByteAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String)
            Me.SQLExportPivot_Procedura_ByteAsync(FirmaID, Procedura, DSPars, isZip, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' isZip and sMessage are ByVal here. The values the service returns for them reach
        ''' handlers only through the event results, not the caller's variables.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_Procedura_ByteAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExportPivot_Procedura_ByteDelegate Is Nothing) Then
                Me.onBeginSQLExportPivot_Procedura_ByteDelegate = AddressOf Me.OnBeginSQLExportPivot_Procedura_Byte
            End If
            If (Me.onEndSQLExportPivot_Procedura_ByteDelegate Is Nothing) Then
                Me.onEndSQLExportPivot_Procedura_ByteDelegate = AddressOf Me.OnEndSQLExportPivot_Procedura_Byte
            End If
            If (Me.onSQLExportPivot_Procedura_ByteCompletedDelegate Is Nothing) Then
                Me.onSQLExportPivot_Procedura_ByteCompletedDelegate = AddressOf Me.OnSQLExportPivot_Procedura_ByteCompleted
            End If
            ' Five values are packed, matching the indices read in
            ' OnBeginSQLExportPivot_Procedura_Byte.
            MyBase.InvokeAsync(Me.onBeginSQLExportPivot_Procedura_ByteDelegate, New Object() {FirmaID, Procedura, DSPars, isZip, sMessage}, Me.onEndSQLExportPivot_Procedura_ByteDelegate, Me.onSQLExportPivot_Procedura_ByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Wrapper-based interface member for the non-pivot export. It has the same shape as the
        ''' pivot one but its own request and response types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SQLExport_Procedura_Byte(ByVal request As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteRequest) As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.SQLExport_Procedura_Byte
            Return MyBase.Channel.SQLExport_Procedura_Byte(request)
        End Function
        
        ''' <summary>
        ''' isZip and sMessage are sent as inputs and replaced from the reply, exactly as in
        ''' SQLExportPivot_Procedura_Byte.
        ''' </summary>
        Public Function SQLExport_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef isZip As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteRequest = New LineWin.CloudRMServisi3.SQLExport_Procedura_ByteRequest()
            inValue.FirmaID = FirmaID
            inValue.Procedura = Procedura
            inValue.DSPars = DSPars
            inValue.isZip = isZip
            inValue.sMessage = sMessage
            ' Dispatches through the interface to the wrapper overload, which calls the channel.
            Dim retVal As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).SQLExport_Procedura_Byte(inValue)
            isZip = retVal.isZip
            sMessage = retVal.sMessage
            ' Returns the byte result after both ByRef values have been written back.
            Return retVal.SQLExport_Procedura_ByteResult
        End Function
        
        ''' <summary>
        ''' Begin member that expects a ready-built SQLExport_Procedura_ByteRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSQLExport_Procedura_Byte(ByVal request As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginSQLExport_Procedura_Byte
            Return MyBase.Channel.BeginSQLExport_Procedura_Byte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from flat arguments. The reply values of isZip and sMessage are only
        ''' available from the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExport_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal isZip As Boolean, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteRequest = New LineWin.CloudRMServisi3.SQLExport_Procedura_ByteRequest()
            inValue.FirmaID = FirmaID
            inValue.Procedura = Procedura
            inValue.DSPars = DSPars
            inValue.isZip = isZip
            inValue.sMessage = sMessage
            ' Hands the wrapper request to the interface Begin member.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginSQLExport_Procedura_Byte(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSQLExport_Procedura_Byte(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndSQLExport_Procedura_Byte
            ' Returns the whole response object for the given IAsyncResult.
            Return MyBase.Channel.EndSQLExport_Procedura_Byte(result)
        End Function
        
        ''' <summary>
        ''' Flat End form. It writes the reply's isZip and sMessage into the caller's variables and
        ''' returns the bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExport_Procedura_Byte(ByVal result As System.IAsyncResult, ByRef isZip As Boolean, ByRef sMessage As String) As Byte()
            Dim retVal As LineWin.CloudRMServisi3.SQLExport_Procedura_ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndSQLExport_Procedura_Byte(result)
            ' Both values are assigned from the response unconditionally, replacing whatever the
            ' caller held before the call.
            isZip = retVal.isZip
            sMessage = retVal.sMessage
            Return retVal.SQLExport_Procedura_ByteResult
        End Function
        
    End Class
    
End Namespace
