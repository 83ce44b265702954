' Exposes the ICloudAlati service operations through a WCF ClientBase client, in up to three
' forms: a blocking call, a Begin/End pair, and an event-based ...Async call. The blocking and
' Begin/End members pass their arguments straight to MyBase.Channel and return its reply. Each
' ...Async overload hands ClientBase.InvokeAsync three delegates that it caches in instance
' fields. OnBegin... unpacks a positional Object array back into typed arguments and calls
' Begin.... OnEnd... calls End... and boxes the reply into an Object array, and On...Completed
' wraps ClientBase's completion args in the operation's own ...CompletedEventArgs before raising
' the matching event. The value order in each packed array is a contract with the indices read on
' the other side.
Option Strict On
Option Explicit On

Imports System.ServiceModel


Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' InvokeAsync calls this with the array built by the userState overload of
        ''' CallCentar_SnimiAsync. Indices 0 to 6 must follow that array literal's order {FirmaID,
        ''' ID, Partner, Vrsta, Napomena, Opis, Zavrseno}. For example, ID = 42 is boxed at index 1
        ''' and read back here as Integer 42; reordering only one side would put values in the wrong
        ''' parameter or make a cast fail.
        ''' </summary>
        Private Function OnBeginCallCentar_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim Partner As String = CType(inValues(2),String)
            Dim Vrsta As String = CType(inValues(3),String)
            Dim Napomena As String = CType(inValues(4),String)
            Dim Opis As String = CType(inValues(5),String)
            ' Zavrseno is the last packed value, index 6, so adding a parameter means extending
            ' both this unpacking and the array literal in CallCentar_SnimiAsync.
            Dim Zavrseno As Integer = CType(inValues(6),Integer)
            Return Me.BeginCallCentar_Snimi(FirmaID, ID, Partner, Vrsta, Napomena, Opis, Zavrseno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the channel signals completion: EndCallCentar_Snimi returns the Integer reply,
        ''' which is boxed as the only element, so the Completed args carry it in Results(0).
        ''' </summary>
        Private Function OnEndCallCentar_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndCallCentar_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' ClientBase passes its InvokeAsyncCompletedEventArgs as state; its Results, Error,
        ''' Cancelled and UserState are copied into CallCentar_SnimiCompletedEventArgs so handlers
        ''' receive the operation's own type.
        ''' </summary>
        Private Sub OnCallCentar_SnimiCompleted(ByVal state As Object)
            ' CallCentar_SnimiCompletedEvent is the backing field VB creates for the
            ' CallCentar_SnimiCompleted event; it is Nothing while no handler is attached, and
            ' then no event args are built at all.
            If (Not (Me.CallCentar_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CallCentar_SnimiCompleted(Me, New LineWin.CloudAlati.CallCentar_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that starts the call with Nothing as userState, so handlers cannot
        ''' use UserState to tell apart calls started this way.
        ''' </summary>
        Public Overloads Sub CallCentar_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal Vrsta As String, ByVal Napomena As String, ByVal Opis As String, ByVal Zavrseno As Integer)
            Me.CallCentar_SnimiAsync(FirmaID, ID, Partner, Vrsta, Napomena, Opis, Zavrseno, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on the first call and kept in instance fields, so every
        ''' later call through this client reuses the same delegate objects.
        ''' </summary>
        Public Overloads Sub CallCentar_SnimiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Partner As String, ByVal Vrsta As String, ByVal Napomena As String, ByVal Opis As String, ByVal Zavrseno As Integer, ByVal userState As Object)
            If (Me.onBeginCallCentar_SnimiDelegate Is Nothing) Then
                Me.onBeginCallCentar_SnimiDelegate = AddressOf Me.OnBeginCallCentar_Snimi
            End If
            If (Me.onEndCallCentar_SnimiDelegate Is Nothing) Then
                Me.onEndCallCentar_SnimiDelegate = AddressOf Me.OnEndCallCentar_Snimi
            End If
            If (Me.onCallCentar_SnimiCompletedDelegate Is Nothing) Then
                Me.onCallCentar_SnimiCompletedDelegate = AddressOf Me.OnCallCentar_SnimiCompleted
            End If
            ' InvokeAsync runs OnBeginCallCentar_Snimi with the packed array, then
            ' OnEndCallCentar_Snimi when the channel finishes, and delivers
            ' OnCallCentar_SnimiCompleted through the AsyncOperation it created for this call.
            ' When the call starts on a thread with a synchronization context, such as a UI
            ' thread, the Completed event is raised back on that context.
            MyBase.InvokeAsync(Me.onBeginCallCentar_SnimiDelegate, New Object() {FirmaID, ID, Partner, Vrsta, Napomena, Opis, Zavrseno}, Me.onEndCallCentar_SnimiDelegate, Me.onCallCentar_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: it waits for the service and returns its String reply unchanged, and any
        ''' communication or fault exception from the channel reaches the caller.
        ''' </summary>
        Public Function CallCentar_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.CallCentar_Brisi
            Return MyBase.Channel.CallCentar_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once; the returned IAsyncResult must later be passed to
        ''' EndCallCentar_Brisi to get the String reply. The Advanced attribute keeps these members
        ''' out of the editor's default member list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCallCentar_Brisi(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCallCentar_Brisi
            Return MyBase.Channel.BeginCallCentar_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginCallCentar_Brisi has finished, then returns its
        ''' reply or throws the exception raised by the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCallCentar_Brisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndCallCentar_Brisi
            Return MyBase.Channel.EndCallCentar_Brisi(result)
        End Function
        
        ''' <summary>
        ''' Reads the two-element array {FirmaID, ID} built in CallCentar_BrisiAsync: index 0 is the
        ''' String and index 1 is the boxed Integer.
        ''' </summary>
        Private Function OnBeginCallCentar_Brisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginCallCentar_Brisi(FirmaID, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the String reply as Results(0) for CallCentar_BrisiCompletedEventArgs.
        ''' </summary>
        Private Function OnEndCallCentar_Brisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCallCentar_Brisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds the typed args only when a handler is attached to CallCentar_BrisiCompleted,
        ''' which its backing field CallCentar_BrisiCompletedEvent shows by being non-Nothing.
        ''' </summary>
        Private Sub OnCallCentar_BrisiCompleted(ByVal state As Object)
            If (Not (Me.CallCentar_BrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CallCentar_BrisiCompleted(Me, New LineWin.CloudAlati.CallCentar_BrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState on to the overload that does the work.
        ''' </summary>
        Public Overloads Sub CallCentar_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.CallCentar_BrisiAsync(FirmaID, ID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, like the other Async overloads, then starts the call
        ''' without blocking the caller.
        ''' </summary>
        Public Overloads Sub CallCentar_BrisiAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginCallCentar_BrisiDelegate Is Nothing) Then
                Me.onBeginCallCentar_BrisiDelegate = AddressOf Me.OnBeginCallCentar_Brisi
            End If
            If (Me.onEndCallCentar_BrisiDelegate Is Nothing) Then
                Me.onEndCallCentar_BrisiDelegate = AddressOf Me.OnEndCallCentar_Brisi
            End If
            If (Me.onCallCentar_BrisiCompletedDelegate Is Nothing) Then
                Me.onCallCentar_BrisiCompletedDelegate = AddressOf Me.OnCallCentar_BrisiCompleted
            End If
            ' The array {FirmaID, ID} must keep this order for OnBeginCallCentar_Brisi to read it
            ' correctly.
            MyBase.InvokeAsync(Me.onBeginCallCentar_BrisiDelegate, New Object() {FirmaID, ID}, Me.onEndCallCentar_BrisiDelegate, Me.onCallCentar_BrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the DataSet from the channel exactly as received; the client neither copies nor
        ''' changes it.
        ''' </summary>
        Public Function CallCentar_PopulateMRUNapomene(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.CallCentar_PopulateMRUNapomene
            Return MyBase.Channel.CallCentar_PopulateMRUNapomene(FirmaID)
        End Function
        
        ''' <summary>
        ''' Begin half of the DataSet request; pair each call with EndCallCentar_PopulateMRUNapomene
        ''' on the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCallCentar_PopulateMRUNapomene(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCallCentar_PopulateMRUNapomene
            Return MyBase.Channel.BeginCallCentar_PopulateMRUNapomene(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCallCentar_PopulateMRUNapomene(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndCallCentar_PopulateMRUNapomene
            Return MyBase.Channel.EndCallCentar_PopulateMRUNapomene(result)
        End Function
        
        ''' <summary>
        ''' Only one value is packed, so inValues(0) is FirmaID; a longer array would just have its
        ''' extra entries ignored here.
        ''' </summary>
        Private Function OnBeginCallCentar_PopulateMRUNapomene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginCallCentar_PopulateMRUNapomene(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet reference becomes Results(0) of the Completed args.
        ''' </summary>
        Private Function OnEndCallCentar_PopulateMRUNapomene(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndCallCentar_PopulateMRUNapomene(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts ClientBase's completion args into
        ''' CallCentar_PopulateMRUNapomeneCompletedEventArgs, and does so only while a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnCallCentar_PopulateMRUNapomeneCompleted(ByVal state As Object)
            If (Not (Me.CallCentar_PopulateMRUNapomeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CallCentar_PopulateMRUNapomeneCompleted(Me, New LineWin.CloudAlati.CallCentar_PopulateMRUNapomeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CallCentar_PopulateMRUNapomeneAsync(ByVal FirmaID As String)
            Me.CallCentar_PopulateMRUNapomeneAsync(FirmaID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' A single-element array {FirmaID} is packed for OnBeginCallCentar_PopulateMRUNapomene,
        ''' and the delegates are cached on first use.
        ''' </summary>
        Public Overloads Sub CallCentar_PopulateMRUNapomeneAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginCallCentar_PopulateMRUNapomeneDelegate Is Nothing) Then
                Me.onBeginCallCentar_PopulateMRUNapomeneDelegate = AddressOf Me.OnBeginCallCentar_PopulateMRUNapomene
            End If
            If (Me.onEndCallCentar_PopulateMRUNapomeneDelegate Is Nothing) Then
                Me.onEndCallCentar_PopulateMRUNapomeneDelegate = AddressOf Me.OnEndCallCentar_PopulateMRUNapomene
            End If
            If (Me.onCallCentar_PopulateMRUNapomeneCompletedDelegate Is Nothing) Then
                Me.onCallCentar_PopulateMRUNapomeneCompletedDelegate = AddressOf Me.OnCallCentar_PopulateMRUNapomeneCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCallCentar_PopulateMRUNapomeneDelegate, New Object() {FirmaID}, Me.onEndCallCentar_PopulateMRUNapomeneDelegate, Me.onCallCentar_PopulateMRUNapomeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Odgovor is passed ByRef through to the channel, so after return the caller's variable
        ''' holds the value the service sent back. The Byte array is the function result.
        ''' </summary>
        Public Function Virmani_Export_MFBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_Export_MFBanka
            Return MyBase.Channel.Virmani_Export_MFBanka(FirmaID, JP, Odgovor)
        End Function
        
        ''' <summary>
        ''' The Begin form also takes Odgovor ByRef, but the text of the reply is only obtained
        ''' through EndVirmani_Export_MFBanka's ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_Export_MFBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_Export_MFBanka
            Return MyBase.Channel.BeginVirmani_Export_MFBanka(FirmaID, JP, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Odgovor comes before the IAsyncResult here: End writes the reply text into it and
        ''' returns the Byte array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_Export_MFBanka(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_Export_MFBanka
            Return MyBase.Channel.EndVirmani_Export_MFBanka(Odgovor, result)
        End Function
        
        ''' <summary>
        ''' Reads the three-element array {FirmaID, JP, Odgovor}: index 1 is a boxed Boolean and
        ''' index 2 the outgoing Odgovor text.
        ''' </summary>
        Private Function OnBeginVirmani_Export_MFBanka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim JP As Boolean = CType(inValues(1),Boolean)
            ' Odgovor is a local copy, so anything Begin writes back into it stays here; the reply
            ' text reaches callers through OnEndVirmani_Export_MFBanka instead.
            Dim Odgovor As String = CType(inValues(2),String)
            Return Me.BeginVirmani_Export_MFBanka(FirmaID, JP, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result order is {Odgovor, retVal}. Results(0) is the reply text and Results(1) the
        ''' Byte array, the reverse of the blocking signature, where the array is the return value,
        ''' so any code reading Results must use these positions.
        ''' </summary>
        Private Function OnEndVirmani_Export_MFBanka(ByVal result As System.IAsyncResult) As Object()
            ' Starts Odgovor at String's default value so the ByRef argument is initialized before
            ' EndVirmani_Export_MFBanka fills it.
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndVirmani_Export_MFBanka(Odgovor, result)
            Return New Object() {Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Virmani_Export_MFBankaCompleted with both results wrapped in typed args, but only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnVirmani_Export_MFBankaCompleted(ByVal state As Object)
            If (Not (Me.Virmani_Export_MFBankaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_Export_MFBankaCompleted(Me, New LineWin.CloudAlati.Virmani_Export_MFBankaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_Export_MFBankaAsync(ByVal FirmaID As String, ByVal JP As Boolean, ByVal Odgovor As String)
            Me.Virmani_Export_MFBankaAsync(FirmaID, JP, Odgovor, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Odgovor is ByVal in the event-based form because the call cannot write back into the
        ''' caller's variable; the returned text arrives in the Completed args.
        ''' </summary>
        Public Overloads Sub Virmani_Export_MFBankaAsync(ByVal FirmaID As String, ByVal JP As Boolean, ByVal Odgovor As String, ByVal userState As Object)
            If (Me.onBeginVirmani_Export_MFBankaDelegate Is Nothing) Then
                Me.onBeginVirmani_Export_MFBankaDelegate = AddressOf Me.OnBeginVirmani_Export_MFBanka
            End If
            If (Me.onEndVirmani_Export_MFBankaDelegate Is Nothing) Then
                Me.onEndVirmani_Export_MFBankaDelegate = AddressOf Me.OnEndVirmani_Export_MFBanka
            End If
            If (Me.onVirmani_Export_MFBankaCompletedDelegate Is Nothing) Then
                Me.onVirmani_Export_MFBankaCompletedDelegate = AddressOf Me.OnVirmani_Export_MFBankaCompleted
            End If
            ' The packed order {FirmaID, JP, Odgovor} matches the indices read in
            ' OnBeginVirmani_Export_MFBanka.
            MyBase.InvokeAsync(Me.onBeginVirmani_Export_MFBankaDelegate, New Object() {FirmaID, JP, Odgovor}, Me.onEndVirmani_Export_MFBankaDelegate, Me.onVirmani_Export_MFBankaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as Virmani_Export_MFBanka but a different service operation: the Byte array
        ''' is returned and the reply text comes back through ByRef Odgovor.
        ''' </summary>
        Public Function Virmani_Export_MojaBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_Export_MojaBanka
            Return MyBase.Channel.Virmani_Export_MojaBanka(FirmaID, JP, Odgovor)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_Export_MojaBanka(ByVal FirmaID As String, ByVal JP As Boolean, ByRef Odgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_Export_MojaBanka
            Return MyBase.Channel.BeginVirmani_Export_MojaBanka(FirmaID, JP, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Fills Odgovor by reference from the completed call and returns the Byte array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_Export_MojaBanka(ByRef Odgovor As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_Export_MojaBanka
            Return MyBase.Channel.EndVirmani_Export_MojaBanka(Odgovor, result)
        End Function
        
        ''' <summary>
        ''' Indices 0, 1 and 2 are FirmaID, JP and Odgovor, matching the array literal in the
        ''' userState overload of Virmani_Export_MojaBankaAsync.
        ''' </summary>
        Private Function OnBeginVirmani_Export_MojaBanka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim JP As Boolean = CType(inValues(1),Boolean)
            Dim Odgovor As String = CType(inValues(2),String)
            Return Me.BeginVirmani_Export_MojaBanka(FirmaID, JP, Odgovor, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As with MFBanka, Results is {Odgovor, retVal}: the reply text is at index 0 and the Byte
        ''' array at index 1.
        ''' </summary>
        Private Function OnEndVirmani_Export_MojaBanka(ByVal result As System.IAsyncResult) As Object()
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndVirmani_Export_MojaBanka(Odgovor, result)
            Return New Object() {Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Typed args are built only while Virmani_Export_MojaBankaCompleted has a handler.
        ''' </summary>
        Private Sub OnVirmani_Export_MojaBankaCompleted(ByVal state As Object)
            If (Not (Me.Virmani_Export_MojaBankaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_Export_MojaBankaCompleted(Me, New LineWin.CloudAlati.Virmani_Export_MojaBankaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_Export_MojaBankaAsync(ByVal FirmaID As String, ByVal JP As Boolean, ByVal Odgovor As String)
            Me.Virmani_Export_MojaBankaAsync(FirmaID, JP, Odgovor, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The delegates are cached on first use; the outgoing Odgovor is sent along with FirmaID
        ''' and JP, and the reply text comes back in the Completed args.
        ''' </summary>
        Public Overloads Sub Virmani_Export_MojaBankaAsync(ByVal FirmaID As String, ByVal JP As Boolean, ByVal Odgovor As String, ByVal userState As Object)
            If (Me.onBeginVirmani_Export_MojaBankaDelegate Is Nothing) Then
                Me.onBeginVirmani_Export_MojaBankaDelegate = AddressOf Me.OnBeginVirmani_Export_MojaBanka
            End If
            If (Me.onEndVirmani_Export_MojaBankaDelegate Is Nothing) Then
                Me.onEndVirmani_Export_MojaBankaDelegate = AddressOf Me.OnEndVirmani_Export_MojaBanka
            End If
            If (Me.onVirmani_Export_MojaBankaCompletedDelegate Is Nothing) Then
                Me.onVirmani_Export_MojaBankaCompletedDelegate = AddressOf Me.OnVirmani_Export_MojaBankaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginVirmani_Export_MojaBankaDelegate, New Object() {FirmaID, JP, Odgovor}, Me.onEndVirmani_Export_MojaBankaDelegate, Me.onVirmani_Export_MojaBankaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a Decimal, so no value is lost to floating-point rounding on the
        ''' client side.
        ''' </summary>
        Public Function CallCentar_PartnerSaldo(ByVal FirmaID As String, ByVal Partner As String) As Decimal Implements LineWin.CloudAlati.ICloudAlati.CallCentar_PartnerSaldo
            Return MyBase.Channel.CallCentar_PartnerSaldo(FirmaID, Partner)
        End Function
        
        ''' <summary>
        ''' Begin half; EndCallCentar_PartnerSaldo on the same IAsyncResult yields the Decimal.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCallCentar_PartnerSaldo(ByVal FirmaID As String, ByVal Partner As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginCallCentar_PartnerSaldo
            Return MyBase.Channel.BeginCallCentar_PartnerSaldo(FirmaID, Partner, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCallCentar_PartnerSaldo(ByVal result As System.IAsyncResult) As Decimal Implements LineWin.CloudAlati.ICloudAlati.EndCallCentar_PartnerSaldo
            Return MyBase.Channel.EndCallCentar_PartnerSaldo(result)
        End Function
        
        ''' <summary>
        ''' Both packed values are Strings, so swapping FirmaID and Partner in either array would
        ''' not fail a cast; it would silently send the wrong values.
        ''' </summary>
        Private Function OnBeginCallCentar_PartnerSaldo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Return Me.BeginCallCentar_PartnerSaldo(FirmaID, Partner, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Decimal is boxed as Results(0) for CallCentar_PartnerSaldoCompletedEventArgs.
        ''' </summary>
        Private Function OnEndCallCentar_PartnerSaldo(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Decimal = Me.EndCallCentar_PartnerSaldo(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips building the args when nobody handles CallCentar_PartnerSaldoCompleted.
        ''' </summary>
        Private Sub OnCallCentar_PartnerSaldoCompleted(ByVal state As Object)
            If (Not (Me.CallCentar_PartnerSaldoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent CallCentar_PartnerSaldoCompleted(Me, New LineWin.CloudAlati.CallCentar_PartnerSaldoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CallCentar_PartnerSaldoAsync(ByVal FirmaID As String, ByVal Partner As String)
            Me.CallCentar_PartnerSaldoAsync(FirmaID, Partner, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The delegates are created once per client and the array {FirmaID, Partner} is handed to
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub CallCentar_PartnerSaldoAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal userState As Object)
            If (Me.onBeginCallCentar_PartnerSaldoDelegate Is Nothing) Then
                Me.onBeginCallCentar_PartnerSaldoDelegate = AddressOf Me.OnBeginCallCentar_PartnerSaldo
            End If
            If (Me.onEndCallCentar_PartnerSaldoDelegate Is Nothing) Then
                Me.onEndCallCentar_PartnerSaldoDelegate = AddressOf Me.OnEndCallCentar_PartnerSaldo
            End If
            If (Me.onCallCentar_PartnerSaldoCompletedDelegate Is Nothing) Then
                Me.onCallCentar_PartnerSaldoCompletedDelegate = AddressOf Me.OnCallCentar_PartnerSaldoCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCallCentar_PartnerSaldoDelegate, New Object() {FirmaID, Partner}, Me.onEndCallCentar_PartnerSaldoDelegate, Me.onCallCentar_PartnerSaldoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The company parameter of this operation is named Firma; it goes to the channel unchanged
        ''' together with the Integer ID.
        ''' </summary>
        Public Function Log_Delete(ByVal Firma As String, ByVal ID As Integer) As String Implements LineWin.CloudAlati.ICloudAlati.Log_Delete
            Return MyBase.Channel.Log_Delete(Firma, ID)
        End Function
        
        ''' <summary>
        ''' Begin half of Log_Delete; the String reply is read with EndLog_Delete.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLog_Delete(ByVal Firma As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginLog_Delete
            Return MyBase.Channel.BeginLog_Delete(Firma, ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLog_Delete(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndLog_Delete
            Return MyBase.Channel.EndLog_Delete(result)
        End Function
        
        ''' <summary>
        ''' Reads {Firma, ID}: index 0 is the String and index 1 the boxed Integer.
        ''' </summary>
        Private Function OnBeginLog_Delete(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLog_Delete(Firma, ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes Results(0).
        ''' </summary>
        Private Function OnEndLog_Delete(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLog_Delete(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Log_DeleteCompleted with typed args only while a handler is attached.
        ''' </summary>
        Private Sub OnLog_DeleteCompleted(ByVal state As Object)
            If (Not (Me.Log_DeleteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Log_DeleteCompleted(Me, New LineWin.CloudAlati.Log_DeleteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Log_DeleteAsync(ByVal Firma As String, ByVal ID As Integer)
            Me.Log_DeleteAsync(Firma, ID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The array {Firma, ID} must stay in step with OnBeginLog_Delete's indices.
        ''' </summary>
        Public Overloads Sub Log_DeleteAsync(ByVal Firma As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginLog_DeleteDelegate Is Nothing) Then
                Me.onBeginLog_DeleteDelegate = AddressOf Me.OnBeginLog_Delete
            End If
            If (Me.onEndLog_DeleteDelegate Is Nothing) Then
                Me.onEndLog_DeleteDelegate = AddressOf Me.OnEndLog_Delete
            End If
            If (Me.onLog_DeleteCompletedDelegate Is Nothing) Then
                Me.onLog_DeleteCompletedDelegate = AddressOf Me.OnLog_DeleteCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginLog_DeleteDelegate, New Object() {Firma, ID}, Me.onEndLog_DeleteDelegate, Me.onLog_DeleteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards Firma and UserID to the channel and returns the service's String reply.
        ''' </summary>
        Public Function Log_DeleteAll(ByVal Firma As String, ByVal UserID As String) As String Implements LineWin.CloudAlati.ICloudAlati.Log_DeleteAll
            Return MyBase.Channel.Log_DeleteAll(Firma, UserID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLog_DeleteAll(ByVal Firma As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginLog_DeleteAll
            Return MyBase.Channel.BeginLog_DeleteAll(Firma, UserID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLog_DeleteAll(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndLog_DeleteAll
            Return MyBase.Channel.EndLog_DeleteAll(result)
        End Function
        
        ''' <summary>
        ''' Both values are Strings at indices 0 and 1, so their order is the only thing that keeps
        ''' Firma and UserID apart.
        ''' </summary>
        Private Function OnBeginLog_DeleteAll(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim UserID As String = CType(inValues(1),String)
            Return Me.BeginLog_DeleteAll(Firma, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the String reply as the single Result.
        ''' </summary>
        Private Function OnEndLog_DeleteAll(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLog_DeleteAll(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the completion in Log_DeleteAllCompletedEventArgs when a handler exists.
        ''' </summary>
        Private Sub OnLog_DeleteAllCompleted(ByVal state As Object)
            If (Not (Me.Log_DeleteAllCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Log_DeleteAllCompleted(Me, New LineWin.CloudAlati.Log_DeleteAllCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Log_DeleteAllAsync(ByVal Firma As String, ByVal UserID As String)
            Me.Log_DeleteAllAsync(Firma, UserID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Delegates are cached on first use; the array {Firma, UserID} is passed to InvokeAsync.
        ''' </summary>
        Public Overloads Sub Log_DeleteAllAsync(ByVal Firma As String, ByVal UserID As String, ByVal userState As Object)
            If (Me.onBeginLog_DeleteAllDelegate Is Nothing) Then
                Me.onBeginLog_DeleteAllDelegate = AddressOf Me.OnBeginLog_DeleteAll
            End If
            If (Me.onEndLog_DeleteAllDelegate Is Nothing) Then
                Me.onEndLog_DeleteAllDelegate = AddressOf Me.OnEndLog_DeleteAll
            End If
            If (Me.onLog_DeleteAllCompletedDelegate Is Nothing) Then
                Me.onLog_DeleteAllCompletedDelegate = AddressOf Me.OnLog_DeleteAllCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginLog_DeleteAllDelegate, New Object() {Firma, UserID}, Me.onEndLog_DeleteAllDelegate, Me.onLog_DeleteAllCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes FirmaID and sp to the channel unchanged and returns the String reply as received;
        ''' the client does not parse it.
        ''' </summary>
        Public Function GetJSONText(ByVal FirmaID As String, ByVal sp As String) As String Implements LineWin.CloudAlati.ICloudAlati.GetJSONText
            Return MyBase.Channel.GetJSONText(FirmaID, sp)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetJSONText(ByVal FirmaID As String, ByVal sp As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginGetJSONText
            Return MyBase.Channel.BeginGetJSONText(FirmaID, sp, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetJSONText(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndGetJSONText
            Return MyBase.Channel.EndGetJSONText(result)
        End Function
        
        ''' <summary>
        ''' Reads {FirmaID, sp} in that order; both are Strings, so the positions must match the
        ''' packing side.
        ''' </summary>
        Private Function OnBeginGetJSONText(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sp As String = CType(inValues(1),String)
            Return Me.BeginGetJSONText(FirmaID, sp, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply is boxed as Results(0) for GetJSONTextCompletedEventArgs.
        ''' </summary>
        Private Function OnEndGetJSONText(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGetJSONText(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds the typed args only while GetJSONTextCompleted has a handler.
        ''' </summary>
        Private Sub OnGetJSONTextCompleted(ByVal state As Object)
            If (Not (Me.GetJSONTextCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetJSONTextCompleted(Me, New LineWin.CloudAlati.GetJSONTextCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as userState by forwarding to the overload that takes a
        ''' userState.
        ''' </summary>
        Public Overloads Sub GetJSONTextAsync(ByVal FirmaID As String, ByVal sp As String)
            Me.GetJSONTextAsync(FirmaID, sp, CType(Nothing,Object))
        End Sub
        
    End Class
End Namespace
