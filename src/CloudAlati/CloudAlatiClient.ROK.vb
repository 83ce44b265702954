' Client-side proxy for a remote service contract, built on WCF's ClientBase so that each
' operation can be called three ways: as a blocking call, as a Begin/End pair, or as an
' event-based Async call. The blocking and Begin/End members pass their arguments straight to the
' base class Channel. The event-based path packs the arguments into an Object array, which
' ClientBase.InvokeAsync hands to an OnBegin helper that unpacks it by position. When the call
' finishes, InvokeAsync calls an OnEnd helper that wraps the reply in a one-element array, then
' passes an InvokeAsyncCompletedEventArgs to an OnCompleted helper that raises the typed Completed
' event. The delegates for these helpers are cached in instance fields shared by every call of the
' same operation, and the packing order in each Async method must match the unpacking order in its
' OnBegin helper.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' InvokeAsync calls this when the remote call finishes. EndROK_PopulateSTA collects the
        ''' DataSet, which goes into slot 0 of the results array InvokeAsync expects. If End throws,
        ''' ClientBase catches the exception and reports it through the Error property of the
        ''' completion args instead of Results.
        ''' </summary>
        Private Function OnEndROK_PopulateSTA(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndROK_PopulateSTA(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' ClientBase posts this callback through the AsyncOperation it created in InvokeAsync, so
        ''' it runs on the caller's synchronization context when one exists, such as a UI thread.
        ''' The test on the event's hidden backing field skips the cast and the allocation when no
        ''' handler is attached.
        ''' </summary>
        Private Sub OnROK_PopulateSTACompleted(ByVal state As Object)
            If (Not (Me.ROK_PopulateSTACompletedEvent) Is Nothing) Then
                ' ClientBase always passes an InvokeAsyncCompletedEventArgs as the state. The cast
                ' would fail only if this method were wired to some other caller.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' All four values are copied unchanged into the typed args. When the remote call
                ' failed, Error holds the exception and Results is Nothing, so handlers need to
                ' look at Error before using the DataSet.
                RaiseEvent ROK_PopulateSTACompleted(Me, New ROK_PopulateSTACompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers receive Nothing from e.UserState. Use the
        ''' longer overload to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub ROK_PopulateSTAAsync(ByVal FirmaID As String, ByVal FAZID As Integer)
            Me.ROK_PopulateSTAAsync(FirmaID, FAZID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each of the three delegates is created on first use and then reused by later calls on
        ''' the same client instance. Every one of them binds to a fixed method of this instance, so
        ''' rebuilding one would change nothing.
        ''' </summary>
        Public Overloads Sub ROK_PopulateSTAAsync(ByVal FirmaID As String, ByVal FAZID As Integer, ByVal userState As Object)
            If (Me.onBeginROK_PopulateSTADelegate Is Nothing) Then
                Me.onBeginROK_PopulateSTADelegate = AddressOf Me.OnBeginROK_PopulateSTA
            End If
            If (Me.onEndROK_PopulateSTADelegate Is Nothing) Then
                Me.onEndROK_PopulateSTADelegate = AddressOf Me.OnEndROK_PopulateSTA
            End If
            If (Me.onROK_PopulateSTACompletedDelegate Is Nothing) Then
                Me.onROK_PopulateSTACompletedDelegate = AddressOf Me.OnROK_PopulateSTACompleted
            End If
            ' Returns as soon as the call is started. The result, any error and the userState
            ' arrive only through the ROK_PopulateSTACompleted event, and only if the Async path
            ' was used; the blocking and Begin/End members never raise it.
            MyBase.InvokeAsync(Me.onBeginROK_PopulateSTADelegate, New Object() {FirmaID, FAZID}, Me.onEndROK_PopulateSTADelegate, Me.onROK_PopulateSTACompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: the thread waits on Channel until the reply or a fault arrives.
        ''' Communication and fault exceptions reach the caller directly, whereas on the event path
        ''' they come back in the Error property.
        ''' </summary>
        Public Function ROK_PopulateROKSingle(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal tip As Short) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.ROK_PopulateROKSingle
            Return MyBase.Channel.ROK_PopulateROKSingle(FirmaID, Sifra, Skladiste, tip)
        End Function
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this member from default IntelliSense lists. Begin starts
        ''' the call on Channel and returns an IAsyncResult, which must later be passed to
        ''' EndROK_PopulateROKSingle to get the DataSet. The callback and asyncState are handed
        ''' through untouched.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginROK_PopulateROKSingle(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginROK_PopulateROKSingle
            Return MyBase.Channel.BeginROK_PopulateROKSingle(FirmaID, Sifra, Skladiste, tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Needs the IAsyncResult from the matching Begin call on this same client. It waits if the
        ''' call has not finished yet and throws any fault the service returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndROK_PopulateROKSingle(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndROK_PopulateROKSingle
            Return MyBase.Channel.EndROK_PopulateROKSingle(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in ROK_PopulateROKSingleAsync strictly by index: 0 FirmaID, 1
        ''' Sifra, 2 Skladiste, 3 tip. Example: ROK_PopulateROKSingleAsync("F1", "A7", 3, 1) packs
        ''' {"F1", "A7", 3S, 1S}, so index 2 gives Skladiste = 3. Swapping positions 0 and 1 in
        ''' either method would raise no error, because both are String; "A7" would simply be sent
        ''' as FirmaID.
        ''' </summary>
        Private Function OnBeginROK_PopulateROKSingle(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            ' Skladiste and tip were boxed as Short when packed. Option Strict On makes the
            ' conversion back out of Object an explicit CType.
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim tip As Short = CType(inValues(3),Short)
            Return Me.BeginROK_PopulateROKSingle(FirmaID, Sifra, Skladiste, tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet as the single element of the results array. The InvokeAsync path reads
        ''' results only from this array, so index 0 is where the value ends up in e.Results.
        ''' </summary>
        Private Function OnEndROK_PopulateROKSingle(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndROK_PopulateROKSingle(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Same pattern as the other completion handlers: raises nothing when no handler is
        ''' attached, and otherwise rewraps the base args into the typed
        ''' ROK_PopulateROKSingleCompletedEventArgs.
        ''' </summary>
        Private Sub OnROK_PopulateROKSingleCompleted(ByVal state As Object)
            If (Not (Me.ROK_PopulateROKSingleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent ROK_PopulateROKSingleCompleted(Me, New ROK_PopulateROKSingleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ROK_PopulateROKSingleAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal tip As Short)
            Me.ROK_PopulateROKSingleAsync(FirmaID, Sifra, Skladiste, tip, Nothing)
        End Sub
        
        ''' <summary>
        ''' The packed array at the end of this method and the indices read in
        ''' OnBeginROK_PopulateROKSingle form one contract. Adding or reordering a parameter means
        ''' changing both together.
        ''' </summary>
        Public Overloads Sub ROK_PopulateROKSingleAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal tip As Short, ByVal userState As Object)
            If (Me.onBeginROK_PopulateROKSingleDelegate Is Nothing) Then
                Me.onBeginROK_PopulateROKSingleDelegate = AddressOf Me.OnBeginROK_PopulateROKSingle
            End If
            If (Me.onEndROK_PopulateROKSingleDelegate Is Nothing) Then
                Me.onEndROK_PopulateROKSingleDelegate = AddressOf Me.OnEndROK_PopulateROKSingle
            End If
            If (Me.onROK_PopulateROKSingleCompletedDelegate Is Nothing) Then
                Me.onROK_PopulateROKSingleCompletedDelegate = AddressOf Me.OnROK_PopulateROKSingleCompleted
            End If
            ' Skladiste and tip are boxed as Short here. The unpacking CType in the begin helper
            ' reads them back as Short.
            MyBase.InvokeAsync(Me.onBeginROK_PopulateROKSingleDelegate, New Object() {FirmaID, Sifra, Skladiste, tip}, Me.onEndROK_PopulateROKSingleDelegate, Me.onROK_PopulateROKSingleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the String the service sends back for the update; this proxy does not interpret
        ''' it. Faults surface as exceptions thrown from this call.
        ''' </summary>
        Public Function ROK_Update(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ROK As String) As String Implements LineWin.CloudAlati.ICloudAlati.ROK_Update
            Return MyBase.Channel.ROK_Update(FirmaID, StaID, ROK)
        End Function
        
        ''' <summary>
        ''' Starts ROK_Update on Channel without waiting. The String result is available only
        ''' through EndROK_Update with the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginROK_Update(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ROK As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginROK_Update
            Return MyBase.Channel.BeginROK_Update(FirmaID, StaID, ROK, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the String from the ROK_Update call that produced this
        ''' IAsyncResult, or throws the fault it raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndROK_Update(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndROK_Update
            Return MyBase.Channel.EndROK_Update(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID, index 1 is StaID (Integer) and index 2 is ROK (String), matching the
        ''' array {FirmaID, StaID, ROK} built in ROK_UpdateAsync. Example: ROK_UpdateAsync("F1", 42,
        ''' "x") leads to BeginROK_Update("F1", 42, "x", ...).
        ''' </summary>
        Private Function OnBeginROK_Update(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID As Integer = CType(inValues(1),Integer)
            Dim ROK As String = CType(inValues(2),String)
            Return Me.BeginROK_Update(FirmaID, StaID, ROK, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes the only element of the results array given to InvokeAsync, and
        ''' is later copied into the typed completion args.
        ''' </summary>
        Private Function OnEndROK_Update(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndROK_Update(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Fires ROK_UpdateCompleted with the base args' Results, Error, Cancelled and UserState.
        ''' It does nothing when no handler is subscribed, so the outcome of an unobserved Async
        ''' update is lost.
        ''' </summary>
        Private Sub OnROK_UpdateCompleted(ByVal state As Object)
            If (Not (Me.ROK_UpdateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent ROK_UpdateCompleted(Me, New ROK_UpdateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub ROK_UpdateAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ROK As String)
            Me.ROK_UpdateAsync(FirmaID, StaID, ROK, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three ROK_Update helper delegates on first use, then hands them to
        ''' InvokeAsync together with the packed arguments.
        ''' </summary>
        Public Overloads Sub ROK_UpdateAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal ROK As String, ByVal userState As Object)
            If (Me.onBeginROK_UpdateDelegate Is Nothing) Then
                Me.onBeginROK_UpdateDelegate = AddressOf Me.OnBeginROK_Update
            End If
            If (Me.onEndROK_UpdateDelegate Is Nothing) Then
                Me.onEndROK_UpdateDelegate = AddressOf Me.OnEndROK_Update
            End If
            If (Me.onROK_UpdateCompletedDelegate Is Nothing) Then
                Me.onROK_UpdateCompletedDelegate = AddressOf Me.OnROK_UpdateCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginROK_UpdateDelegate, New Object() {FirmaID, StaID, ROK}, Me.onEndROK_UpdateDelegate, Me.onROK_UpdateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking five arguments. Godina is an Integer and tip a Short, so the
        ''' caller's values pass to Channel without conversion.
        ''' </summary>
        Public Function ROK_PopulateROKKRetanje(ByVal FirmaID As String, ByVal Sifra As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal tip As Short) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.ROK_PopulateROKKRetanje
            Return MyBase.Channel.ROK_PopulateROKKRetanje(FirmaID, Sifra, Godina, Jezik, tip)
        End Function
        
        ''' <summary>
        ''' Begin/End form of ROK_PopulateROKKRetanje. The returned IAsyncResult must be given to
        ''' EndROK_PopulateROKKRetanje on this client to obtain the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginROK_PopulateROKKRetanje(ByVal FirmaID As String, ByVal Sifra As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal tip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginROK_PopulateROKKRetanje
            Return MyBase.Channel.BeginROK_PopulateROKKRetanje(FirmaID, Sifra, Godina, Jezik, tip, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndROK_PopulateROKKRetanje(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndROK_PopulateROKKRetanje
            Return MyBase.Channel.EndROK_PopulateROKKRetanje(result)
        End Function
        
        ''' <summary>
        ''' Reads the five-element array in the order {FirmaID, Sifra, Godina, Jezik, tip}. Example:
        ''' {"F1", "A7", 2023, "X", 2S} gives Godina = 2023 and tip = 2. Sifra and Jezik are both
        ''' String, so reordering them would go undetected at run time.
        ''' </summary>
        Private Function OnBeginROK_PopulateROKKRetanje(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Godina As Integer = CType(inValues(2),Integer)
            Dim Jezik As String = CType(inValues(3),String)
            ' tip was packed as a boxed Short, and this CType turns it back into Short for
            ' BeginROK_PopulateROKKRetanje.
            Dim tip As Short = CType(inValues(4),Short)
            Return Me.BeginROK_PopulateROKKRetanje(FirmaID, Sifra, Godina, Jezik, tip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element results array carrying the DataSet from EndROK_PopulateROKKRetanje.
        ''' </summary>
        Private Function OnEndROK_PopulateROKKRetanje(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndROK_PopulateROKKRetanje(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ROK_PopulateROKKRetanjeCompleted only when a handler is attached, copying the
        ''' base completion args into the typed args.
        ''' </summary>
        Private Sub OnROK_PopulateROKKRetanjeCompleted(ByVal state As Object)
            If (Not (Me.ROK_PopulateROKKRetanjeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent ROK_PopulateROKKRetanjeCompleted(Me, New ROK_PopulateROKKRetanjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ROK_PopulateROKKRetanjeAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal tip As Short)
            Me.ROK_PopulateROKKRetanjeAsync(FirmaID, Sifra, Godina, Jezik, tip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods. The five values are packed in the
        ''' exact order OnBeginROK_PopulateROKKRetanje reads them.
        ''' </summary>
        Public Overloads Sub ROK_PopulateROKKRetanjeAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal tip As Short, ByVal userState As Object)
            If (Me.onBeginROK_PopulateROKKRetanjeDelegate Is Nothing) Then
                Me.onBeginROK_PopulateROKKRetanjeDelegate = AddressOf Me.OnBeginROK_PopulateROKKRetanje
            End If
            If (Me.onEndROK_PopulateROKKRetanjeDelegate Is Nothing) Then
                Me.onEndROK_PopulateROKKRetanjeDelegate = AddressOf Me.OnEndROK_PopulateROKKRetanje
            End If
            If (Me.onROK_PopulateROKKRetanjeCompletedDelegate Is Nothing) Then
                Me.onROK_PopulateROKKRetanjeCompletedDelegate = AddressOf Me.OnROK_PopulateROKKRetanjeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginROK_PopulateROKKRetanjeDelegate, New Object() {FirmaID, Sifra, Godina, Jezik, tip}, Me.onEndROK_PopulateROKKRetanjeDelegate, Me.onROK_PopulateROKKRetanjeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' SKladiste is an Integer in this operation, while ROK_PopulateROKSingle takes a Short.
        ''' Callers must match each signature, because Option Strict On refuses implicit narrowing.
        ''' Rok travels as a Date.
        ''' </summary>
        Public Function ROK_UpdateCjenovnik(ByVal FirmaID As String, ByVal SKladiste As Integer, ByVal Sifra As String, ByVal Rok As Date) As String Implements LineWin.CloudAlati.ICloudAlati.ROK_UpdateCjenovnik
            Return MyBase.Channel.ROK_UpdateCjenovnik(FirmaID, SKladiste, Sifra, Rok)
        End Function
        
        ''' <summary>
        ''' Begin half of ROK_UpdateCjenovnik. The String reply is collected by
        ''' EndROK_UpdateCjenovnik.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginROK_UpdateCjenovnik(ByVal FirmaID As String, ByVal SKladiste As Integer, ByVal Sifra As String, ByVal Rok As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginROK_UpdateCjenovnik
            Return MyBase.Channel.BeginROK_UpdateCjenovnik(FirmaID, SKladiste, Sifra, Rok, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the ROK_UpdateCjenovnik call tied to this IAsyncResult and returns its String,
        ''' or throws the fault it raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndROK_UpdateCjenovnik(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndROK_UpdateCjenovnik
            Return MyBase.Channel.EndROK_UpdateCjenovnik(result)
        End Function
        
        ''' <summary>
        ''' Index order is FirmaID, SKladiste, Sifra, Rok, matching the array {FirmaID, SKladiste,
        ''' Sifra, Rok} built in ROK_UpdateCjenovnikAsync. Index 3 unboxes the Date that was boxed
        ''' when the array was built.
        ''' </summary>
        Private Function OnBeginROK_UpdateCjenovnik(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SKladiste As Integer = CType(inValues(1),Integer)
            Dim Sifra As String = CType(inValues(2),String)
            Dim Rok As Date = CType(inValues(3),Date)
            Return Me.BeginROK_UpdateCjenovnik(FirmaID, SKladiste, Sifra, Rok, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply as element 0 of the results array.
        ''' </summary>
        Private Function OnEndROK_UpdateCjenovnik(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndROK_UpdateCjenovnik(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ROK_UpdateCjenovnikCompleted with the copied completion data, and skips all work
        ''' when nobody is subscribed.
        ''' </summary>
        Private Sub OnROK_UpdateCjenovnikCompleted(ByVal state As Object)
            If (Not (Me.ROK_UpdateCjenovnikCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent ROK_UpdateCjenovnikCompleted(Me, New ROK_UpdateCjenovnikCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ROK_UpdateCjenovnikAsync(ByVal FirmaID As String, ByVal SKladiste As Integer, ByVal Sifra As String, ByVal Rok As Date)
            Me.ROK_UpdateCjenovnikAsync(FirmaID, SKladiste, Sifra, Rok, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Date value is boxed into the Object array here and unboxed again in
        ''' OnBeginROK_UpdateCjenovnik before it reaches Channel.
        ''' </summary>
        Public Overloads Sub ROK_UpdateCjenovnikAsync(ByVal FirmaID As String, ByVal SKladiste As Integer, ByVal Sifra As String, ByVal Rok As Date, ByVal userState As Object)
            If (Me.onBeginROK_UpdateCjenovnikDelegate Is Nothing) Then
                Me.onBeginROK_UpdateCjenovnikDelegate = AddressOf Me.OnBeginROK_UpdateCjenovnik
            End If
            If (Me.onEndROK_UpdateCjenovnikDelegate Is Nothing) Then
                Me.onEndROK_UpdateCjenovnikDelegate = AddressOf Me.OnEndROK_UpdateCjenovnik
            End If
            If (Me.onROK_UpdateCjenovnikCompletedDelegate Is Nothing) Then
                Me.onROK_UpdateCjenovnikCompletedDelegate = AddressOf Me.OnROK_UpdateCjenovnikCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginROK_UpdateCjenovnikDelegate, New Object() {FirmaID, SKladiste, Sifra, Rok}, Me.onEndROK_UpdateCjenovnikDelegate, Me.onROK_UpdateCjenovnikCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning a DataSet for the given FirmaID and UgovorID.
        ''' </summary>
        Public Function Ugovori_GetZagData(ByVal FirmaID As String, ByVal UgovorID As Integer) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Ugovori_GetZagData
            Return MyBase.Channel.Ugovori_GetZagData(FirmaID, UgovorID)
        End Function
        
        ''' <summary>
        ''' Begin/End form of Ugovori_GetZagData. EndUgovori_GetZagData needs this IAsyncResult to
        ''' return the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovori_GetZagData(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginUgovori_GetZagData
            Return MyBase.Channel.BeginUgovori_GetZagData(FirmaID, UgovorID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovori_GetZagData(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndUgovori_GetZagData
            Return MyBase.Channel.EndUgovori_GetZagData(result)
        End Function
        
        ''' <summary>
        ''' Two-element array: index 0 FirmaID (String) and index 1 UgovorID (Integer), as packed in
        ''' Ugovori_GetZagDataAsync.
        ''' </summary>
        Private Function OnBeginUgovori_GetZagData(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim UgovorID As Integer = CType(inValues(1),Integer)
            Return Me.BeginUgovori_GetZagData(FirmaID, UgovorID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DataSet reply placed as the only element of the results array.
        ''' </summary>
        Private Function OnEndUgovori_GetZagData(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUgovori_GetZagData(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Rewraps the base args into Ugovori_GetZagDataCompletedEventArgs and raises the event
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnUgovori_GetZagDataCompleted(ByVal state As Object)
            If (Not (Me.Ugovori_GetZagDataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Ugovori_GetZagDataCompleted(Me, New Ugovori_GetZagDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Ugovori_GetZagDataAsync(ByVal FirmaID As String, ByVal UgovorID As Integer)
            Me.Ugovori_GetZagDataAsync(FirmaID, UgovorID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Ugovori_GetZagData helper delegates on first use and passes {FirmaID,
        ''' UgovorID} to InvokeAsync.
        ''' </summary>
        Public Overloads Sub Ugovori_GetZagDataAsync(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal userState As Object)
            If (Me.onBeginUgovori_GetZagDataDelegate Is Nothing) Then
                Me.onBeginUgovori_GetZagDataDelegate = AddressOf Me.OnBeginUgovori_GetZagData
            End If
            If (Me.onEndUgovori_GetZagDataDelegate Is Nothing) Then
                Me.onEndUgovori_GetZagDataDelegate = AddressOf Me.OnEndUgovori_GetZagData
            End If
            If (Me.onUgovori_GetZagDataCompletedDelegate Is Nothing) Then
                Me.onUgovori_GetZagDataCompletedDelegate = AddressOf Me.OnUgovori_GetZagDataCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUgovori_GetZagDataDelegate, New Object() {FirmaID, UgovorID}, Me.onEndUgovori_GetZagDataDelegate, Me.onUgovori_GetZagDataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' FazID is a String here, while ROK_PopulateSTAAsync takes FAZID as an Integer. The same
        ''' kind of identifier is therefore passed in different types, depending on the operation.
        ''' </summary>
        Public Function FakturePredracuni_PopulateFakture(ByVal FirmaID As String, ByVal FazID As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.FakturePredracuni_PopulateFakture
            Return MyBase.Channel.FakturePredracuni_PopulateFakture(FirmaID, FazID)
        End Function
        
        ''' <summary>
        ''' Begin/End form of FakturePredracuni_PopulateFakture. The DataSet is collected by
        ''' EndFakturePredracuni_PopulateFakture.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakturePredracuni_PopulateFakture(ByVal FirmaID As String, ByVal FazID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFakturePredracuni_PopulateFakture
            Return MyBase.Channel.BeginFakturePredracuni_PopulateFakture(FirmaID, FazID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakturePredracuni_PopulateFakture(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFakturePredracuni_PopulateFakture
            Return MyBase.Channel.EndFakturePredracuni_PopulateFakture(result)
        End Function
        
        ''' <summary>
        ''' Both array elements are Strings, so swapping FirmaID and FazID here or in
        ''' FakturePredracuni_PopulateFaktureAsync would compile and run, and would send the values
        ''' to the wrong parameters.
        ''' </summary>
        Private Function OnBeginFakturePredracuni_PopulateFakture(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As String = CType(inValues(1),String)
            Return Me.BeginFakturePredracuni_PopulateFakture(FirmaID, FazID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results array holding the single DataSet reply.
        ''' </summary>
        Private Function OnEndFakturePredracuni_PopulateFakture(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFakturePredracuni_PopulateFakture(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises FakturePredracuni_PopulateFaktureCompleted with the copied completion data, and
        ''' only when it has subscribers.
        ''' </summary>
        Private Sub OnFakturePredracuni_PopulateFaktureCompleted(ByVal state As Object)
            If (Not (Me.FakturePredracuni_PopulateFaktureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent FakturePredracuni_PopulateFaktureCompleted(Me, New FakturePredracuni_PopulateFaktureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FakturePredracuni_PopulateFaktureAsync(ByVal FirmaID As String, ByVal FazID As String)
            Me.FakturePredracuni_PopulateFaktureAsync(FirmaID, FazID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup, then InvokeAsync with {FirmaID, FazID} in the order the begin
        ''' helper reads them.
        ''' </summary>
        Public Overloads Sub FakturePredracuni_PopulateFaktureAsync(ByVal FirmaID As String, ByVal FazID As String, ByVal userState As Object)
            If (Me.onBeginFakturePredracuni_PopulateFaktureDelegate Is Nothing) Then
                Me.onBeginFakturePredracuni_PopulateFaktureDelegate = AddressOf Me.OnBeginFakturePredracuni_PopulateFakture
            End If
            If (Me.onEndFakturePredracuni_PopulateFaktureDelegate Is Nothing) Then
                Me.onEndFakturePredracuni_PopulateFaktureDelegate = AddressOf Me.OnEndFakturePredracuni_PopulateFakture
            End If
            If (Me.onFakturePredracuni_PopulateFaktureCompletedDelegate Is Nothing) Then
                Me.onFakturePredracuni_PopulateFaktureCompletedDelegate = AddressOf Me.OnFakturePredracuni_PopulateFaktureCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakturePredracuni_PopulateFaktureDelegate, New Object() {FirmaID, FazID}, Me.onEndFakturePredracuni_PopulateFaktureDelegate, Me.onFakturePredracuni_PopulateFaktureCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same signature as FakturePredracuni_PopulateFakture but a different service operation.
        ''' Each has its own cached delegates and its own Completed event, so handlers for one never
        ''' see results of the other.
        ''' </summary>
        Public Function FakturePredracuni_PopulatePredracuni(ByVal FirmaID As String, ByVal FazID As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.FakturePredracuni_PopulatePredracuni
            Return MyBase.Channel.FakturePredracuni_PopulatePredracuni(FirmaID, FazID)
        End Function
        
        ''' <summary>
        ''' Begin/End form of FakturePredracuni_PopulatePredracuni. The IAsyncResult must go back to
        ''' EndFakturePredracuni_PopulatePredracuni.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakturePredracuni_PopulatePredracuni(ByVal FirmaID As String, ByVal FazID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFakturePredracuni_PopulatePredracuni
            Return MyBase.Channel.BeginFakturePredracuni_PopulatePredracuni(FirmaID, FazID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakturePredracuni_PopulatePredracuni(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFakturePredracuni_PopulatePredracuni
            Return MyBase.Channel.EndFakturePredracuni_PopulatePredracuni(result)
        End Function
        
        ''' <summary>
        ''' Index 0 FirmaID, index 1 FazID, both String, as packed in
        ''' FakturePredracuni_PopulatePredracuniAsync.
        ''' </summary>
        Private Function OnBeginFakturePredracuni_PopulatePredracuni(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As String = CType(inValues(1),String)
            Return Me.BeginFakturePredracuni_PopulatePredracuni(FirmaID, FazID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet as element 0 of the results array.
        ''' </summary>
        Private Function OnEndFakturePredracuni_PopulatePredracuni(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFakturePredracuni_PopulatePredracuni(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises FakturePredracuni_PopulatePredracuniCompleted from the base completion args when
        ''' at least one handler is attached.
        ''' </summary>
        Private Sub OnFakturePredracuni_PopulatePredracuniCompleted(ByVal state As Object)
            If (Not (Me.FakturePredracuni_PopulatePredracuniCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent FakturePredracuni_PopulatePredracuniCompleted(Me, New FakturePredracuni_PopulatePredracuniCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FakturePredracuni_PopulatePredracuniAsync(ByVal FirmaID As String, ByVal FazID As String)
            Me.FakturePredracuni_PopulatePredracuniAsync(FirmaID, FazID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three helper delegates for this operation in its own fields, separate from
        ''' those of FakturePredracuni_PopulateFakture, and starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub FakturePredracuni_PopulatePredracuniAsync(ByVal FirmaID As String, ByVal FazID As String, ByVal userState As Object)
            If (Me.onBeginFakturePredracuni_PopulatePredracuniDelegate Is Nothing) Then
                Me.onBeginFakturePredracuni_PopulatePredracuniDelegate = AddressOf Me.OnBeginFakturePredracuni_PopulatePredracuni
            End If
            If (Me.onEndFakturePredracuni_PopulatePredracuniDelegate Is Nothing) Then
                Me.onEndFakturePredracuni_PopulatePredracuniDelegate = AddressOf Me.OnEndFakturePredracuni_PopulatePredracuni
            End If
            If (Me.onFakturePredracuni_PopulatePredracuniCompletedDelegate Is Nothing) Then
                Me.onFakturePredracuni_PopulatePredracuniCompletedDelegate = AddressOf Me.OnFakturePredracuni_PopulatePredracuniCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakturePredracuni_PopulatePredracuniDelegate, New Object() {FirmaID, FazID}, Me.onEndFakturePredracuni_PopulatePredracuniDelegate, Me.onFakturePredracuni_PopulatePredracuniCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' UserID is a System.Guid, a value type, so a caller who has no value must pass a Guid and
        ''' cannot pass Nothing. The String reply is returned as the service sends it.
        ''' </summary>
        Public Function EMI_GetUserObrJed(ByVal FirmaID As String, ByVal UserID As System.Guid) As String Implements LineWin.CloudAlati.ICloudAlati.EMI_GetUserObrJed
            Return MyBase.Channel.EMI_GetUserObrJed(FirmaID, UserID)
        End Function
        
        ''' <summary>
        ''' Begin half of EMI_GetUserObrJed. EndEMI_GetUserObrJed returns the String for this
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginEMI_GetUserObrJed(ByVal FirmaID As String, ByVal UserID As System.Guid, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginEMI_GetUserObrJed
            Return MyBase.Channel.BeginEMI_GetUserObrJed(FirmaID, UserID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndEMI_GetUserObrJed(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudAlati.ICloudAlati.EndEMI_GetUserObrJed
            Return MyBase.Channel.EndEMI_GetUserObrJed(result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds a boxed Guid, and CType unboxes it. Any other boxed type at that position
        ''' makes the cast throw before any call reaches Channel.
        ''' </summary>
        Private Function OnBeginEMI_GetUserObrJed(ByVal inValues As Object(), ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim UserID As System.Guid = CType(inValues(1),System.Guid)
            Return Me.BeginEMI_GetUserObrJed(FirmaID, UserID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply as the single element of the results array, following the same
        ''' OnEnd pattern as the other operations.
        ''' </summary>
        Private Function OnEndEMI_GetUserObrJed(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndEMI_GetUserObrJed(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
