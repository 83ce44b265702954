' Exposes service operations of the ICloudRMServisi3 contract in up to three calling styles: a
' blocking call straight through MyBase.Channel, the raw Begin/End pair, and an event-based Async
' method. The Async path runs in a fixed order. The public XxxAsync method packs its arguments
' into an Object array and hands InvokeAsync three delegates. The OnBegin handler unpacks that
' array by index and calls the Begin method, and OnEnd calls the End method and wraps the single
' return value in a one-element array. The OnXxxCompleted handler then raises the matching
' Completed event with those results. The delegate fields are created on first use and shared by
' every later call on the same client instance.
Option Strict On
Option Explicit On


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' userState goes to InvokeAsync unchanged and comes back as the UserState of the completed
        ''' args. A caller with several lookups running at once uses it to tell which completion
        ''' belongs to which request.
        ''' </summary>
        Public Overloads Sub FEFO3_KnjigaRokova_PopulateGrid_MaleSifreAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegate fields is assigned only when it is still Nothing, so the
            ' first call creates them and all later calls on this client reuse the same instances.
            If (Me.onBeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate Is Nothing) Then
                Me.onBeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate = AddressOf Me.OnBeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifre
            End If
            If (Me.onEndFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate Is Nothing) Then
                Me.onEndFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate = AddressOf Me.OnEndFEFO3_KnjigaRokova_PopulateGrid_MaleSifre
            End If
            ' InvokeAsync posts this completion callback through the synchronization context that
            ' was current when the call started. On a WinForms UI thread, the Completed event is
            ' therefore raised back on that thread.
            If (Me.onFEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompletedDelegate Is Nothing) Then
                Me.onFEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompletedDelegate = AddressOf Me.OnFEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompleted
            End If
            ' InvokeAsync returns at once, and the answer arrives only through the Completed
            ' event. An exception thrown while ending the call is passed on as the event args'
            ' Error rather than thrown here. The array order FirmaID, Jezik, Godina, sMessage must
            ' match the indexes the begin handler reads.
            MyBase.InvokeAsync(Me.onBeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate, New Object() {FirmaID, Jezik, Godina, sMessage}, Me.onEndFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate, Me.onFEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This call blocks on the channel until the service answers or the channel times out. On
        ''' the UI thread the form stays frozen for that time.
        ''' </summary>
        Public Function FEFO3_Sync_Rokova(ByVal FirmaID As String) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_Sync_Rokova
            ' A fault or communication error is thrown straight to the caller here. The Async path
            ' instead hands it over as the event args' Error.
            Return MyBase.Channel.FEFO3_Sync_Rokova(FirmaID)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense by default. This is the raw Begin/End pair that the event-based
        ''' Async methods wrap.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginFEFO3_Sync_Rokova(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_Sync_Rokova
            ' The callback runs when the reply arrives. The same IAsyncResult must then be passed
            ' to EndFEFO3_Sync_Rokova to obtain the string or the exception.
            Return MyBase.Channel.BeginFEFO3_Sync_Rokova(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Following the Begin/End pattern, calling this before the operation finishes blocks until
        ''' it does. An error raised during the call is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndFEFO3_Sync_Rokova(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_Sync_Rokova
            Return MyBase.Channel.EndFEFO3_Sync_Rokova(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in FEFO3_Sync_RokovaAsync, so index 0 must stay FirmaID.
        ''' </summary>
        Private Function OnBeginFEFO3_Sync_Rokova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType on an element that is Nothing yields Nothing, so a missing FirmaID reaches the
            ' service as null rather than failing here.
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginFEFO3_Sync_Rokova(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync carries results as Object(), so the single String goes into a one-element
        ''' array. The completed args receive this array as e.Results.
        ''' </summary>
        Private Function OnEndFEFO3_Sync_Rokova(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFEFO3_Sync_Rokova(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The guard reads the event's backing field. With no handler attached, nothing is raised
        ''' and the result, including any error, is silently dropped.
        ''' </summary>
        Private Sub OnFEFO3_Sync_RokovaCompleted(ByVal state As Object)
            If (Not (Me.FEFO3_Sync_RokovaCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes the args object it built for this call, so the cast
                ' holds. Its Results is the array from OnEndFEFO3_Sync_Rokova, or Nothing when the
                ' End call threw and Error is set instead.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' A new args object is built for each completion, so every handler sees this
                ' call's results, error and state together.
                RaiseEvent FEFO3_Sync_RokovaCompleted(Me, New FEFO3_Sync_RokovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed args carry no state to tell concurrent
        ''' calls apart.
        ''' </summary>
        Public Overloads Sub FEFO3_Sync_RokovaAsync(ByVal FirmaID As String)
            Me.FEFO3_Sync_RokovaAsync(FirmaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each call builds its own argument array, so calls running at the same time never share
        ''' argument storage. Only the three delegate fields are common to them.
        ''' </summary>
        Public Overloads Sub FEFO3_Sync_RokovaAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginFEFO3_Sync_RokovaDelegate Is Nothing) Then
                Me.onBeginFEFO3_Sync_RokovaDelegate = AddressOf Me.OnBeginFEFO3_Sync_Rokova
            End If
            If (Me.onEndFEFO3_Sync_RokovaDelegate Is Nothing) Then
                Me.onEndFEFO3_Sync_RokovaDelegate = AddressOf Me.OnEndFEFO3_Sync_Rokova
            End If
            If (Me.onFEFO3_Sync_RokovaCompletedDelegate Is Nothing) Then
                Me.onFEFO3_Sync_RokovaCompletedDelegate = AddressOf Me.OnFEFO3_Sync_RokovaCompleted
            End If
            ' Example: FEFO3_Sync_RokovaAsync("F1", token) builds {"F1"}. OnBeginFEFO3_Sync_Rokova
            ' reads "F1" from index 0, and the completed event later reports token as UserState.
            MyBase.InvokeAsync(Me.onBeginFEFO3_Sync_RokovaDelegate, New Object() {FirmaID}, Me.onEndFEFO3_Sync_RokovaDelegate, Me.onFEFO3_Sync_RokovaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same shape as FEFO3_Sync_Rokova with two more arguments. StaID is an Integer and
        ''' always carries a value, while FirmaID and Sifra may go out as Nothing.
        ''' </summary>
        Public Function FEFO3_UpdateStavka(ByVal FirmaID As String, ByVal Sifra As String, ByVal StaID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_UpdateStavka
            Return MyBase.Channel.FEFO3_UpdateStavka(FirmaID, Sifra, StaID)
        End Function
        
        ''' <summary>
        ''' This method and EndFEFO3_UpdateStavka must be used as a pair on the same IAsyncResult.
        ''' OnBeginFEFO3_UpdateStavka and OnEndFEFO3_UpdateStavka call exactly this pair.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginFEFO3_UpdateStavka(ByVal FirmaID As String, ByVal Sifra As String, ByVal StaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_UpdateStavka
            Return MyBase.Channel.BeginFEFO3_UpdateStavka(FirmaID, Sifra, StaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndFEFO3_UpdateStavka(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_UpdateStavka
            Return MyBase.Channel.EndFEFO3_UpdateStavka(result)
        End Function
        
        ''' <summary>
        ''' The indexes follow the array written in FEFO3_UpdateStavkaAsync: 0 FirmaID, 1 Sifra, 2
        ''' StaID. Reordering either side misassigns the values or makes the casts fail.
        ''' </summary>
        Private Function OnBeginFEFO3_UpdateStavka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim StaID As Integer = CType(inValues(2),Integer)
            Return Me.BeginFEFO3_UpdateStavka(FirmaID, Sifra, StaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String answer is boxed into element 0. That element is the only place the Completed
        ''' event can read it from.
        ''' </summary>
        Private Function OnEndFEFO3_UpdateStavka(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFEFO3_UpdateStavka(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFEFO3_UpdateStavkaCompleted(ByVal state As Object)
            ' The event field is read at completion time rather than when the call started. A
            ' handler attached after FEFO3_UpdateStavkaAsync returned still receives this
            ' completion.
            If (Not (Me.FEFO3_UpdateStavkaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO3_UpdateStavkaCompleted(Me, New FEFO3_UpdateStavkaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FEFO3_UpdateStavkaAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal StaID As Integer)
            Me.FEFO3_UpdateStavkaAsync(FirmaID, Sifra, StaID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: FEFO3_UpdateStavkaAsync("F1", "A100", 7, Nothing) builds {"F1", "A100", 7}.
        ''' OnBeginFEFO3_UpdateStavka reads these back as FirmaID "F1", Sifra "A100" and StaID 7.
        ''' </summary>
        Public Overloads Sub FEFO3_UpdateStavkaAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal StaID As Integer, ByVal userState As Object)
            If (Me.onBeginFEFO3_UpdateStavkaDelegate Is Nothing) Then
                Me.onBeginFEFO3_UpdateStavkaDelegate = AddressOf Me.OnBeginFEFO3_UpdateStavka
            End If
            If (Me.onEndFEFO3_UpdateStavkaDelegate Is Nothing) Then
                Me.onEndFEFO3_UpdateStavkaDelegate = AddressOf Me.OnEndFEFO3_UpdateStavka
            End If
            If (Me.onFEFO3_UpdateStavkaCompletedDelegate Is Nothing) Then
                Me.onFEFO3_UpdateStavkaCompletedDelegate = AddressOf Me.OnFEFO3_UpdateStavkaCompleted
            End If
            ' StaID is boxed into the Object array here and unboxed by OnBeginFEFO3_UpdateStavka.
            MyBase.InvokeAsync(Me.onBeginFEFO3_UpdateStavkaDelegate, New Object() {FirmaID, Sifra, StaID}, Me.onEndFEFO3_UpdateStavkaDelegate, Me.onFEFO3_UpdateStavkaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The String from the channel is returned as is. The client does no parsing or checking of
        ''' it.
        ''' </summary>
        Public Function FEFO3_Prijenosnice(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.FEFO3_Prijenosnice
            Return MyBase.Channel.FEFO3_Prijenosnice(FirmaID, ZagID, OtacID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginFEFO3_Prijenosnice(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFEFO3_Prijenosnice
            Return MyBase.Channel.BeginFEFO3_Prijenosnice(FirmaID, ZagID, OtacID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndFEFO3_Prijenosnice(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFEFO3_Prijenosnice
            Return MyBase.Channel.EndFEFO3_Prijenosnice(result)
        End Function
        
        ''' <summary>
        ''' ZagID and OtacID are both Integer. Swapping them here or in FEFO3_PrijenosniceAsync
        ''' still compiles and casts without error, but sends the wrong ids.
        ''' </summary>
        Private Function OnBeginFEFO3_Prijenosnice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim OtacID As Integer = CType(inValues(2),Integer)
            Return Me.BeginFEFO3_Prijenosnice(FirmaID, ZagID, OtacID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' As with the other operations, an exception from the End call leaves this method before
        ''' the array is built. InvokeAsync then reports it as Error with no Results.
        ''' </summary>
        Private Function OnEndFEFO3_Prijenosnice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFEFO3_Prijenosnice(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnFEFO3_PrijenosniceCompleted(ByVal state As Object)
            ' The handler list is checked for Nothing first, because raising the event with no
            ' subscribers would have no effect, and casting state would be wasted work.
            If (Not (Me.FEFO3_PrijenosniceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent FEFO3_PrijenosniceCompleted(Me, New FEFO3_PrijenosniceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FEFO3_PrijenosniceAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer)
            Me.FEFO3_PrijenosniceAsync(FirmaID, ZagID, OtacID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Example: FEFO3_PrijenosniceAsync("F1", 12, 3, Nothing) puts 12 at index 1 and 3 at index
        ''' 2. The begin handler therefore sends ZagID 12 and OtacID 3.
        ''' </summary>
        Public Overloads Sub FEFO3_PrijenosniceAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal userState As Object)
            If (Me.onBeginFEFO3_PrijenosniceDelegate Is Nothing) Then
                Me.onBeginFEFO3_PrijenosniceDelegate = AddressOf Me.OnBeginFEFO3_Prijenosnice
            End If
            If (Me.onEndFEFO3_PrijenosniceDelegate Is Nothing) Then
                Me.onEndFEFO3_PrijenosniceDelegate = AddressOf Me.OnEndFEFO3_Prijenosnice
            End If
            If (Me.onFEFO3_PrijenosniceCompletedDelegate Is Nothing) Then
                Me.onFEFO3_PrijenosniceCompletedDelegate = AddressOf Me.OnFEFO3_PrijenosniceCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFEFO3_PrijenosniceDelegate, New Object() {FirmaID, ZagID, OtacID}, Me.onEndFEFO3_PrijenosniceDelegate, Me.onFEFO3_PrijenosniceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The DataSet is serialized to the service, so changes the service makes to it never show
        ''' up in DSSors. Only the Boolean result comes back.
        ''' </summary>
        Public Function Predracuni_PromjenaStatusa(ByVal FirmaId As String, ByVal DSSors As System.Data.DataSet, ByVal NoviStatus As Integer) As Boolean Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Predracuni_PromjenaStatusa
            Return MyBase.Channel.Predracuni_PromjenaStatusa(FirmaId, DSSors, NoviStatus)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginPredracuni_PromjenaStatusa(ByVal FirmaId As String, ByVal DSSors As System.Data.DataSet, ByVal NoviStatus As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPredracuni_PromjenaStatusa
            ' The DataSet is handed to the channel by reference. The channel serializes it into
            ' the outgoing message.
            Return MyBase.Channel.BeginPredracuni_PromjenaStatusa(FirmaId, DSSors, NoviStatus, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndPredracuni_PromjenaStatusa(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPredracuni_PromjenaStatusa
            Return MyBase.Channel.EndPredracuni_PromjenaStatusa(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaId, index 1 the DataSet and index 2 the boxed NoviStatus, the same order
        ''' Predracuni_PromjenaStatusaAsync uses to build the array.
        ''' </summary>
        Private Function OnBeginPredracuni_PromjenaStatusa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaId As String = CType(inValues(0),String)
            ' CType on Nothing yields Nothing here, so a call with no DataSet reaches the service
            ' with a null DSSors.
            Dim DSSors As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            ' CType converts the boxed NoviStatus back to Integer.
            Dim NoviStatus As Integer = CType(inValues(2),Integer)
            Return Me.BeginPredracuni_PromjenaStatusa(FirmaId, DSSors, NoviStatus, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Boolean result is boxed into element 0, so a consumer reading the Completed results
        ''' gets an Object that holds True or False.
        ''' </summary>
        Private Function OnEndPredracuni_PromjenaStatusa(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndPredracuni_PromjenaStatusa(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPredracuni_PromjenaStatusaCompleted(ByVal state As Object)
            ' The guard has the same effect as in the other completion handlers. With no
            ' subscriber, the Boolean result and any error are lost.
            If (Not (Me.Predracuni_PromjenaStatusaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Predracuni_PromjenaStatusaCompleted(Me, New Predracuni_PromjenaStatusaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With userState Nothing, overlapping status changes cannot be matched to their
        ''' completions.
        ''' </summary>
        Public Overloads Sub Predracuni_PromjenaStatusaAsync(ByVal FirmaId As String, ByVal DSSors As System.Data.DataSet, ByVal NoviStatus As Integer)
            Me.Predracuni_PromjenaStatusaAsync(FirmaId, DSSors, NoviStatus, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several calls in flight at once all raise the same Predracuni_PromjenaStatusaCompleted
        ''' event. Only userState tells their completions apart.
        ''' </summary>
        Public Overloads Sub Predracuni_PromjenaStatusaAsync(ByVal FirmaId As String, ByVal DSSors As System.Data.DataSet, ByVal NoviStatus As Integer, ByVal userState As Object)
            If (Me.onBeginPredracuni_PromjenaStatusaDelegate Is Nothing) Then
                Me.onBeginPredracuni_PromjenaStatusaDelegate = AddressOf Me.OnBeginPredracuni_PromjenaStatusa
            End If
            If (Me.onEndPredracuni_PromjenaStatusaDelegate Is Nothing) Then
                Me.onEndPredracuni_PromjenaStatusaDelegate = AddressOf Me.OnEndPredracuni_PromjenaStatusa
            End If
            If (Me.onPredracuni_PromjenaStatusaCompletedDelegate Is Nothing) Then
                Me.onPredracuni_PromjenaStatusaCompletedDelegate = AddressOf Me.OnPredracuni_PromjenaStatusaCompleted
            End If
            ' Example: Predracuni_PromjenaStatusaAsync("F1", ds, 2, token) builds {"F1", ds, 2}.
            ' OnBeginPredracuni_PromjenaStatusa reads ds back from index 1 and NoviStatus 2 from
            ' index 2.
            MyBase.InvokeAsync(Me.onBeginPredracuni_PromjenaStatusaDelegate, New Object() {FirmaId, DSSors, NoviStatus}, Me.onEndPredracuni_PromjenaStatusaDelegate, Me.onPredracuni_PromjenaStatusaCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
