' Wraps the CloudRMServisi3 service contract on the client side, giving every operation here a
' blocking method and a Begin/End pair, and most of them an event-based XxxAsync form as well. The
' blocking and Begin/End methods forward to the channel that ClientBase opens. The Async forms go
' through ClientBase.InvokeAsync, which calls a private OnBegin helper with a boxed argument
' array, then an OnEnd helper that packs the outputs into an object array, then an OnCompleted
' helper that raises the matching Completed event. Operations that use a request object and a
' response object also get overloads that build the request from plain values and unpack the
' response into a return value and ByRef outputs. The only state touched here is the three
' delegates per operation, which are created on first use and then reused.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Blocks until the service replies and returns its Integer as is, sending the seven
        ''' arguments to the channel in the same order. Service faults and transport errors, such as
        ''' FaultException or CommunicationException, come out of this call.
        ''' </summary>
        Public Function PomDok_SnimiStavkuEMI(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal staID As Integer, ByVal BarKod As String, ByVal Kolicina As Decimal, ByVal Code128 As String, ByVal Sifra As String) As Integer Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_SnimiStavkuEMI
            Return MyBase.Channel.PomDok_SnimiStavkuEMI(FirmaID, ZagID, staID, BarKod, Kolicina, Code128, Sifra)
        End Function
        
        ''' <summary>
        ''' Starts the same call without blocking. The callback runs when the reply arrives and must
        ''' pass the IAsyncResult returned here to EndPomDok_SnimiStavkuEMI, which is the only place
        ''' the Integer or any error shows up. The attribute only hides the member from IntelliSense
        ''' by default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_SnimiStavkuEMI(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal staID As Integer, ByVal BarKod As String, ByVal Kolicina As Decimal, ByVal Code128 As String, ByVal Sifra As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_SnimiStavkuEMI
            Return MyBase.Channel.BeginPomDok_SnimiStavkuEMI(FirmaID, ZagID, staID, BarKod, Kolicina, Code128, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginPomDok_SnimiStavkuEMI. It blocks if the reply has not
        ''' arrived yet and rethrows any error from the call, so each IAsyncResult is meant to be
        ''' ended exactly once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_SnimiStavkuEMI(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_SnimiStavkuEMI
            Return MyBase.Channel.EndPomDok_SnimiStavkuEMI(result)
        End Function
        
        ''' <summary>
        ''' Begin-side adapter for InvokeAsync that reads the argument array from
        ''' PomDok_SnimiStavkuEMIAsync by position. Indices 0 to 6 must stay in step with that
        ''' array's order. CType from Object converts through the Visual Basic runtime, so a
        ''' misplaced value either converts silently, for example BarKod swapped with Code128, or
        ''' throws InvalidCastException.
        ''' </summary>
        Private Function OnBeginPomDok_SnimiStavkuEMI(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim staID As Integer = CType(inValues(2),Integer)
            Dim BarKod As String = CType(inValues(3),String)
            Dim Kolicina As Decimal = CType(inValues(4),Decimal)
            Dim Code128 As String = CType(inValues(5),String)
            Dim Sifra As String = CType(inValues(6),String)
            Return Me.BeginPomDok_SnimiStavkuEMI(FirmaID, ZagID, staID, BarKod, Kolicina, Code128, Sifra, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End-side adapter; the one-element array it returns becomes e.Results in the completed
        ''' handler, so e.Results(0) there is the boxed Integer from the service.
        ''' </summary>
        Private Function OnEndPomDok_SnimiStavkuEMI(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndPomDok_SnimiStavkuEMI(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs once InvokeAsync has finished, with state holding the InvokeAsyncCompletedEventArgs
        ''' it built. Checking the event's backing field first means no event args are created when
        ''' no handler is attached. A failed call reaches handlers through e.Error instead of being
        ''' thrown here.
        ''' </summary>
        Private Sub OnPomDok_SnimiStavkuEMICompleted(ByVal state As Object)
            If (Not (Me.PomDok_SnimiStavkuEMICompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_SnimiStavkuEMICompleted(Me, New PomDok_SnimiStavkuEMICompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers cannot tell overlapping calls apart by
        ''' UserState.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiStavkuEMIAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal staID As Integer, ByVal BarKod As String, ByVal Kolicina As Decimal, ByVal Code128 As String, ByVal Sifra As String)
            Me.PomDok_SnimiStavkuEMIAsync(FirmaID, ZagID, staID, BarKod, Kolicina, Code128, Sifra, Nothing)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls OnBeginPomDok_SnimiStavkuEMI with the boxed arguments, then
        ''' OnEndPomDok_SnimiStavkuEMI when the reply arrives, then OnPomDok_SnimiStavkuEMICompleted
        ''' with the packed results. That last handler raises the Completed event.
        ''' </summary>
        Public Overloads Sub PomDok_SnimiStavkuEMIAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal staID As Integer, ByVal BarKod As String, ByVal Kolicina As Decimal, ByVal Code128 As String, ByVal Sifra As String, ByVal userState As Object)
            ' The three delegates are created only on the first call and kept for later ones. Each
            ' always points at the same private method, so reusing them changes nothing about the
            ' call.
            If (Me.onBeginPomDok_SnimiStavkuEMIDelegate Is Nothing) Then
                Me.onBeginPomDok_SnimiStavkuEMIDelegate = AddressOf Me.OnBeginPomDok_SnimiStavkuEMI
            End If
            If (Me.onEndPomDok_SnimiStavkuEMIDelegate Is Nothing) Then
                Me.onEndPomDok_SnimiStavkuEMIDelegate = AddressOf Me.OnEndPomDok_SnimiStavkuEMI
            End If
            If (Me.onPomDok_SnimiStavkuEMICompletedDelegate Is Nothing) Then
                Me.onPomDok_SnimiStavkuEMICompletedDelegate = AddressOf Me.OnPomDok_SnimiStavkuEMICompleted
            End If
            ' The order of this array is the one OnBeginPomDok_SnimiStavkuEMI reads by index:
            ' FirmaID, ZagID, staID, BarKod, Kolicina, Code128, Sifra.
            MyBase.InvokeAsync(Me.onBeginPomDok_SnimiStavkuEMIDelegate, New Object() {FirmaID, ZagID, staID, BarKod, Kolicina, Code128, Sifra}, Me.onEndPomDok_SnimiStavkuEMIDelegate, Me.onPomDok_SnimiStavkuEMICompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request/response form: the service receives one PomDokRequest and returns one
        ''' ResponseDT. The attribute hides this form from IntelliSense, leaving the plain-parameter
        ''' overload below as the visible one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomDok_LoadZag(ByVal request As LineWin.CloudRMServisi3.PomDokRequest) As LineWin.CloudRMServisi3.ResponseDT Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_LoadZag
            Return MyBase.Channel.PomDok_LoadZag(request)
        End Function
        
        ''' <summary>
        ''' Fills a new PomDokRequest from the three values and calls the request form through the
        ''' interface cast, which dispatches to the Implements method above and so still goes
        ''' through the channel. It then splits the ResponseDT into sMessage and the returned
        ''' DataTable. For example, PomDok_LoadZag("F1", 5, 1, msg) sends FirmaID "F1", ID 5 and
        ''' prikaziRealizovane 1, sets msg from the response and returns retDT.
        ''' </summary>
        Public Function PomDok_LoadZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            ' A response of Nothing would make the next line throw NullReferenceException. Nothing
            ' the caller put in sMessage is sent, because only the three values above go into the
            ' request.
            Dim retVal As LineWin.CloudRMServisi3.ResponseDT = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_LoadZag(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Request-based async start. It pairs with the one-argument EndPomDok_LoadZag, which
        ''' returns the whole ResponseDT.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_LoadZag(ByVal request As LineWin.CloudRMServisi3.PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_LoadZag
            Return MyBase.Channel.BeginPomDok_LoadZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same PomDokRequest as the blocking convenience overload and starts the call
        ''' through the interface. OnBeginPomDok_LoadZag uses this overload, so the async path sends
        ''' exactly what the blocking path would for the same inputs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_LoadZag(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_LoadZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw ResponseDT and rethrows any service or transport error that occurred
        ''' after the call was started.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_LoadZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ResponseDT Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_LoadZag
            Return MyBase.Channel.EndPomDok_LoadZag(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the ResponseDT the same way as the blocking overload: it sets sMessage and
        ''' returns retDT. Both Begin overloads start the same channel operation, so either one can
        ''' be paired with this.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_LoadZag(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi3.ResponseDT = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_LoadZag(result)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Reads indices 0 to 2 from the array {FirmaID, ID, prikaziRealizovane} built in
        ''' PomDok_LoadZagAsync. prikaziRealizovane travels boxed as a Byte and is converted back to
        ''' Byte here.
        ''' </summary>
        Private Function OnBeginPomDok_LoadZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim prikaziRealizovane As Byte = CType(inValues(2),Byte)
            Return Me.BeginPomDok_LoadZag(FirmaID, ID, prikaziRealizovane, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing, the default for String, and is overwritten by
        ''' EndPomDok_LoadZag. The array puts the message first and the table second, so a handler
        ''' finds the message in e.Results(0) and the DataTable in e.Results(1).
        ''' </summary>
        Private Function OnEndPomDok_LoadZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = MyBase.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPomDok_LoadZag(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Copies Results, Error, Cancelled and UserState from InvokeAsync's state into the typed
        ''' PomDok_LoadZagCompletedEventArgs, and only does so when a handler is attached.
        ''' </summary>
        Private Sub OnPomDok_LoadZagCompleted(ByVal state As Object)
            If (Not (Me.PomDok_LoadZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_LoadZagCompleted(Me, New PomDok_LoadZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub PomDok_LoadZagAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte)
            Me.PomDok_LoadZagAsync(FirmaID, ID, prikaziRealizovane, Nothing)
        End Sub
        
        ''' <summary>
        ''' Worked path: PomDok_LoadZagAsync("F1", 5, 0) boxes {"F1", 5, 0}. OnBeginPomDok_LoadZag
        ''' unpacks the values into BeginPomDok_LoadZag, which builds the request.
        ''' OnEndPomDok_LoadZag later yields {message, table}, and OnPomDok_LoadZagCompleted raises
        ''' PomDok_LoadZagCompleted with those results.
        ''' </summary>
        Public Overloads Sub PomDok_LoadZagAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal userState As Object)
            If (Me.onBeginPomDok_LoadZagDelegate Is Nothing) Then
                Me.onBeginPomDok_LoadZagDelegate = AddressOf Me.OnBeginPomDok_LoadZag
            End If
            If (Me.onEndPomDok_LoadZagDelegate Is Nothing) Then
                Me.onEndPomDok_LoadZagDelegate = AddressOf Me.OnEndPomDok_LoadZag
            End If
            If (Me.onPomDok_LoadZagCompletedDelegate Is Nothing) Then
                Me.onPomDok_LoadZagCompletedDelegate = AddressOf Me.OnPomDok_LoadZagCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_LoadZagDelegate, New Object() {FirmaID, ID, prikaziRealizovane}, Me.onEndPomDok_LoadZagDelegate, Me.onPomDok_LoadZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Uses the same PomDokRequest and ResponseDT types as PomDok_LoadZag but calls a different
        ''' channel operation, and the overloads below follow the LoadZag ones step for step.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomDok_LoadSta(ByVal request As LineWin.CloudRMServisi3.PomDokRequest) As LineWin.CloudRMServisi3.ResponseDT Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_LoadSta
            Return MyBase.Channel.PomDok_LoadSta(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from the three values, sets sMessage from the response and returns
        ''' retDT, exactly as the LoadZag convenience overload does.
        ''' </summary>
        Public Function PomDok_LoadSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            Dim retVal As LineWin.CloudRMServisi3.ResponseDT = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_LoadSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_LoadSta(ByVal request As LineWin.CloudRMServisi3.PomDokRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_LoadSta
            Return MyBase.Channel.BeginPomDok_LoadSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' OnBeginPomDok_LoadSta calls this overload, so the async path and this method build
        ''' identical requests.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_LoadSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.PomDokRequest = New LineWin.CloudRMServisi3.PomDokRequest()
            inValue.FirmaID = FirmaID
            inValue.ID = ID
            inValue.prikaziRealizovane = prikaziRealizovane
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_LoadSta(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_LoadSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ResponseDT Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_LoadSta
            Return MyBase.Channel.EndPomDok_LoadSta(result)
        End Function
        
        ''' <summary>
        ''' Sets sMessage before returning retDT. Either BeginPomDok_LoadSta overload can start the
        ''' call this ends.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_LoadSta(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi3.ResponseDT = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_LoadSta(result)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        Private Function OnBeginPomDok_LoadSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim prikaziRealizovane As Byte = CType(inValues(2),Byte)
            Return Me.BeginPomDok_LoadSta(FirmaID, ID, prikaziRealizovane, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results array is {sMessage, DataTable}, as for LoadZag, so e.Results(0) is the
        ''' message and e.Results(1) is the table.
        ''' </summary>
        Private Function OnEndPomDok_LoadSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = MyBase.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPomDok_LoadSta(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnPomDok_LoadStaCompleted(ByVal state As Object)
            If (Not (Me.PomDok_LoadStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_LoadStaCompleted(Me, New PomDok_LoadStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PomDok_LoadStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte)
            Me.PomDok_LoadStaAsync(FirmaID, ID, prikaziRealizovane, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates and caches the three delegates on first use, then hands the boxed {FirmaID, ID,
        ''' prikaziRealizovane} to InvokeAsync.
        ''' </summary>
        Public Overloads Sub PomDok_LoadStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal prikaziRealizovane As Byte, ByVal userState As Object)
            If (Me.onBeginPomDok_LoadStaDelegate Is Nothing) Then
                Me.onBeginPomDok_LoadStaDelegate = AddressOf Me.OnBeginPomDok_LoadSta
            End If
            If (Me.onEndPomDok_LoadStaDelegate Is Nothing) Then
                Me.onEndPomDok_LoadStaDelegate = AddressOf Me.OnEndPomDok_LoadSta
            End If
            If (Me.onPomDok_LoadStaCompletedDelegate Is Nothing) Then
                Me.onPomDok_LoadStaCompletedDelegate = AddressOf Me.OnPomDok_LoadStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_LoadStaDelegate, New Object() {FirmaID, ID, prikaziRealizovane}, Me.onEndPomDok_LoadStaDelegate, Me.onPomDok_LoadStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Plain-parameter operation with no request wrapper: FirmaID and the Short Godina go
        ''' straight to the channel, and the String reply is returned as is.
        ''' </summary>
        Public Function PomDok_DajNoviBroj(ByVal FirmaID As String, ByVal Godina As Short) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_DajNoviBroj
            Return MyBase.Channel.PomDok_DajNoviBroj(FirmaID, Godina)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_DajNoviBroj(ByVal FirmaID As String, ByVal Godina As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_DajNoviBroj
            Return MyBase.Channel.BeginPomDok_DajNoviBroj(FirmaID, Godina, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_DajNoviBroj(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_DajNoviBroj
            Return MyBase.Channel.EndPomDok_DajNoviBroj(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is Godina, which was boxed as a Short in
        ''' PomDok_DajNoviBrojAsync and is converted back to Short here.
        ''' </summary>
        Private Function OnBeginPomDok_DajNoviBroj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Return Me.BeginPomDok_DajNoviBroj(FirmaID, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' e.Results(0) in the completed handler is the String returned by the service.
        ''' </summary>
        Private Function OnEndPomDok_DajNoviBroj(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPomDok_DajNoviBroj(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPomDok_DajNoviBrojCompleted(ByVal state As Object)
            If (Not (Me.PomDok_DajNoviBrojCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_DajNoviBrojCompleted(Me, New PomDok_DajNoviBrojCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PomDok_DajNoviBrojAsync(ByVal FirmaID As String, ByVal Godina As Short)
            Me.PomDok_DajNoviBrojAsync(FirmaID, Godina, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array has two entries, in the order OnBeginPomDok_DajNoviBroj reads them.
        ''' </summary>
        Public Overloads Sub PomDok_DajNoviBrojAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal userState As Object)
            If (Me.onBeginPomDok_DajNoviBrojDelegate Is Nothing) Then
                Me.onBeginPomDok_DajNoviBrojDelegate = AddressOf Me.OnBeginPomDok_DajNoviBroj
            End If
            If (Me.onEndPomDok_DajNoviBrojDelegate Is Nothing) Then
                Me.onEndPomDok_DajNoviBrojDelegate = AddressOf Me.OnEndPomDok_DajNoviBroj
            End If
            If (Me.onPomDok_DajNoviBrojCompletedDelegate Is Nothing) Then
                Me.onPomDok_DajNoviBrojCompletedDelegate = AddressOf Me.OnPomDok_DajNoviBrojCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_DajNoviBrojDelegate, New Object() {FirmaID, Godina}, Me.onEndPomDok_DajNoviBrojDelegate, Me.onPomDok_DajNoviBrojCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request/response form taking a SnimiZagStaRequest and returning a SnimiResponse, from
        ''' which the overload below reads sMessage, oldID and NewID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PomDok_OsvjezavanjeArtikala(ByVal request As LineWin.CloudRMServisi3.SnimiZagStaRequest) As LineWin.CloudRMServisi3.SnimiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PomDok_OsvjezavanjeArtikala
            Return MyBase.Channel.PomDok_OsvjezavanjeArtikala(request)
        End Function
        
        ''' <summary>
        ''' Builds the request from FirmaID, isNew and the DataTable, then splits the response:
        ''' oldID and NewID come back through ByRef and the message is the return value. Whatever
        ''' the caller held in oldID and NewID is overwritten and never copied into the request. WCF
        ''' serializes xDT, and a DataTable without a TableName cannot be serialized.
        ''' </summary>
        Public Function PomDok_OsvjezavanjeArtikala(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByRef oldID As Integer, ByRef NewID As Integer) As String
            Dim inValue As LineWin.CloudRMServisi3.SnimiZagStaRequest = New LineWin.CloudRMServisi3.SnimiZagStaRequest()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi3.SnimiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).PomDok_OsvjezavanjeArtikala(inValue)
            oldID = retVal.oldID
            NewID = retVal.NewID
            Return retVal.sMessage
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_OsvjezavanjeArtikala(ByVal request As LineWin.CloudRMServisi3.SnimiZagStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPomDok_OsvjezavanjeArtikala
            Return MyBase.Channel.BeginPomDok_OsvjezavanjeArtikala(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the blocking overload. OnBeginPomDok_OsvjezavanjeArtikala
        ''' starts the async path through this one.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPomDok_OsvjezavanjeArtikala(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.SnimiZagStaRequest = New LineWin.CloudRMServisi3.SnimiZagStaRequest()
            inValue.FirmaID = FirmaID
            inValue.isNew = isNew
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPomDok_OsvjezavanjeArtikala(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_OsvjezavanjeArtikala(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.SnimiResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPomDok_OsvjezavanjeArtikala
            Return MyBase.Channel.EndPomDok_OsvjezavanjeArtikala(result)
        End Function
        
        ''' <summary>
        ''' Copies oldID and NewID from the response before returning its sMessage, and works with
        ''' either Begin overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPomDok_OsvjezavanjeArtikala(ByVal result As System.IAsyncResult, ByRef oldID As Integer, ByRef NewID As Integer) As String
            Dim retVal As LineWin.CloudRMServisi3.SnimiResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPomDok_OsvjezavanjeArtikala(result)
            oldID = retVal.oldID
            NewID = retVal.NewID
            Return retVal.sMessage
        End Function
        
        ''' <summary>
        ''' The cast hands on the caller's DataTable reference; no copy of the table is made here.
        ''' </summary>
        Private Function OnBeginPomDok_OsvjezavanjeArtikala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim isNew As Boolean = CType(inValues(1),Boolean)
            Dim xDT As System.Data.DataTable = CType(inValues(2),System.Data.DataTable)
            Return Me.BeginPomDok_OsvjezavanjeArtikala(FirmaID, isNew, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both IDs start at 0, the default for Integer, and are set by the End call. The array is
        ''' ordered {oldID, NewID, message}, so a handler reads the IDs from e.Results(0) and
        ''' e.Results(1) and the message from e.Results(2). That is a different position from the
        ''' message in the LoadZag and LoadSta results.
        ''' </summary>
        Private Function OnEndPomDok_OsvjezavanjeArtikala(ByVal result As System.IAsyncResult) As Object()
            Dim oldID As Integer = MyBase.GetDefaultValueForInitialization(Of Integer)
            Dim NewID As Integer = MyBase.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPomDok_OsvjezavanjeArtikala(result, oldID, NewID)
            Return New Object() {oldID, NewID, retVal}
        End Function
        
        ''' <summary>
        ''' Builds PomDok_OsvjezavanjeArtikalaCompletedEventArgs from InvokeAsync's state, only when
        ''' a handler is attached.
        ''' </summary>
        Private Sub OnPomDok_OsvjezavanjeArtikalaCompleted(ByVal state As Object)
            If (Not (Me.PomDok_OsvjezavanjeArtikalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PomDok_OsvjezavanjeArtikalaCompleted(Me, New PomDok_OsvjezavanjeArtikalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PomDok_OsvjezavanjeArtikalaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable)
            Me.PomDok_OsvjezavanjeArtikalaAsync(FirmaID, isNew, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' The DataTable goes into the argument array as a reference, so the same table object
        ''' reaches OnBeginPomDok_OsvjezavanjeArtikala.
        ''' </summary>
        Public Overloads Sub PomDok_OsvjezavanjeArtikalaAsync(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginPomDok_OsvjezavanjeArtikalaDelegate Is Nothing) Then
                Me.onBeginPomDok_OsvjezavanjeArtikalaDelegate = AddressOf Me.OnBeginPomDok_OsvjezavanjeArtikala
            End If
            If (Me.onEndPomDok_OsvjezavanjeArtikalaDelegate Is Nothing) Then
                Me.onEndPomDok_OsvjezavanjeArtikalaDelegate = AddressOf Me.OnEndPomDok_OsvjezavanjeArtikala
            End If
            If (Me.onPomDok_OsvjezavanjeArtikalaCompletedDelegate Is Nothing) Then
                Me.onPomDok_OsvjezavanjeArtikalaCompletedDelegate = AddressOf Me.OnPomDok_OsvjezavanjeArtikalaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPomDok_OsvjezavanjeArtikalaDelegate, New Object() {FirmaID, isNew, xDT}, Me.onEndPomDok_OsvjezavanjeArtikalaDelegate, Me.onPomDok_OsvjezavanjeArtikalaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the PomDok operations, sMessage here is a ByRef parameter of the contract itself
        ''' rather than a response field. The channel sends its current value and writes the
        ''' service's value back into it.
        ''' </summary>
        Public Function Ugovori_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isSamoOtvoreni As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Ugovori_Report
            Return MyBase.Channel.Ugovori_Report(FirmaID, OdDat, DoDat, isSamoOtvoreni, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef here, but a Begin method can only send it. The service's returned
        ''' message arrives through EndUgovori_Report.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovori_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isSamoOtvoreni As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginUgovori_Report
            Return MyBase.Channel.BeginUgovori_Report(FirmaID, OdDat, DoDat, isSamoOtvoreni, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage comes before result in this signature. The caller passes a String variable
        ''' first to receive the message, and the DataSet is the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovori_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndUgovori_Report
            Return MyBase.Channel.EndUgovori_Report(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 4 holds the sMessage given to Ugovori_ReportAsync, so the async path sends the
        ''' caller's string as the starting value of the ByRef parameter.
        ''' </summary>
        Private Function OnBeginUgovori_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim isSamoOtvoreni As Boolean = CType(inValues(3),Boolean)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginUgovori_Report(FirmaID, OdDat, DoDat, isSamoOtvoreni, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and receives the service's message. The array {sMessage,
        ''' DataSet} makes e.Results(0) the message and e.Results(1) the DataSet.
        ''' </summary>
        Private Function OnEndUgovori_Report(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = MyBase.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUgovori_Report(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUgovori_ReportCompleted(ByVal state As Object)
            If (Not (Me.Ugovori_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent Ugovori_ReportCompleted(Me, New Ugovori_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in this overload: its value is only sent, and the service's message
        ''' must be read from the completed event's results.
        ''' </summary>
        Public Overloads Sub Ugovori_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isSamoOtvoreni As Boolean, ByVal sMessage As String)
            Me.Ugovori_ReportAsync(FirmaID, OdDat, DoDat, isSamoOtvoreni, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Boxes the five arguments in the order OnBeginUgovori_Report reads them: FirmaID, OdDat,
        ''' DoDat, isSamoOtvoreni, sMessage. No check is made that OdDat is before DoDat.
        ''' </summary>
        Public Overloads Sub Ugovori_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isSamoOtvoreni As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUgovori_ReportDelegate Is Nothing) Then
                Me.onBeginUgovori_ReportDelegate = AddressOf Me.OnBeginUgovori_Report
            End If
            If (Me.onEndUgovori_ReportDelegate Is Nothing) Then
                Me.onEndUgovori_ReportDelegate = AddressOf Me.OnEndUgovori_Report
            End If
            If (Me.onUgovori_ReportCompletedDelegate Is Nothing) Then
                Me.onUgovori_ReportCompletedDelegate = AddressOf Me.OnUgovori_ReportCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUgovori_ReportDelegate, New Object() {FirmaID, OdDat, DoDat, isSamoOtvoreni, sMessage}, Me.onEndUgovori_ReportDelegate, Me.onUgovori_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has the same ByRef-message shape as Ugovori_Report, with more filter values. NizUgovora,
        ''' nizSkladista and nizGrupa are each a single String, and VI, KupDob and VrstaCijene are
        ''' Short values; all of them go to the channel unchanged.
        ''' </summary>
        Public Function Ugovori_ZENDELOR_Report(ByVal FirmaID As String, ByVal NizUgovora As String, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal samoOtvoreni As Boolean, ByVal VI As Short, ByVal KupDob As Short, ByVal VrstaCijene As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Ugovori_ZENDELOR_Report
            Return MyBase.Channel.Ugovori_ZENDELOR_Report(FirmaID, NizUgovora, nizSkladista, nizGrupa, odDatuma, doDatuma, samoOtvoreni, VI, KupDob, VrstaCijene, sMessage)
        End Function
        
        ''' <summary>
        ''' As in BeginUgovori_Report, sMessage is ByRef, but only its outgoing value is used when
        ''' the call starts.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovori_ZENDELOR_Report(ByVal FirmaID As String, ByVal NizUgovora As String, ByVal nizSkladista As String, ByVal nizGrupa As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal samoOtvoreni As Boolean, ByVal VI As Short, ByVal KupDob As Short, ByVal VrstaCijene As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginUgovori_ZENDELOR_Report
            ' As with the other report, service faults surface from EndUgovori_ZENDELOR_Report rather
            ' than here.
            Return MyBase.Channel.BeginUgovori_ZENDELOR_Report(FirmaID, NizUgovora, nizSkladista, nizGrupa, odDatuma, doDatuma, samoOtvoreni, VI, KupDob, VrstaCijene, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes sMessage before result, like EndUgovori_Report. The reply's message is written
        ''' into sMessage and the DataSet is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovori_ZENDELOR_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndUgovori_ZENDELOR_Report
            Return MyBase.Channel.EndUgovori_ZENDELOR_Report(sMessage, result)
        End Function
    End Class
End Namespace
