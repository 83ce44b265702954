' Forwards seven operations of ICloudRMServisi3 from this client to its WCF channel. Most come in
' three styles: a blocking call, a Begin/End pair using IAsyncResult, and an event-based XxxAsync
' method with a matching Completed event. For the event style, XxxAsync caches three delegates per
' operation and passes them, with a boxed argument array, to ClientBase.InvokeAsync. InvokeAsync
' calls OnBeginXxx to unpack the array and start the call, then OnEndXxx to finish it and pack the
' outputs into an object array, then OnXxxCompleted to raise the event with that array as
' e.Results. The two POS operations send a POSKasaRequest message, so their flat-argument
' overloads build the request first and copy ResponseDT or ByteResponse fields into ByRef outputs
' afterwards; the others pass loose parameters, with sMessage as ByRef on the blocking and End
' calls.
Option Strict On
Option Explicit On


Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Copies the four values into a new POSKasaRequest and starts the call with that request,
        ''' so the message sent is the request object rather than four loose parameters. The
        ''' returned IAsyncResult must later be passed to one of the EndPOS_RacunIzPredracuna
        ''' overloads on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_RacunIzPredracuna(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.POSKasaRequest = New LineWin.CloudRMServisi3.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Dok = Dok
            inValue.GodinaRacuna = GodinaRacuna
            ' Calling through the interface type reaches this client's implementation of the
            ' member that takes the packed request.
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPOS_RacunIzPredracuna(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Gives the IAsyncResult to the channel, which completes the pending call and rethrows its
        ''' failure. The whole ResponseDT is returned, without unpacking.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_RacunIzPredracuna(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ResponseDT Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPOS_RacunIzPredracuna
            Return MyBase.Channel.EndPOS_RacunIzPredracuna(result)
        End Function
        
        ''' <summary>
        ''' Ends the call through the interface member, then splits the ResponseDT: its message goes
        ''' into the ByRef sMessage and its DataTable is returned. If the End call throws, sMessage
        ''' keeps the caller's value because the assignment is never reached.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_RacunIzPredracuna(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi3.ResponseDT = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPOS_RacunIzPredracuna(result)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. It unpacks the boxed arguments by position: 0 FirmaID, 1
        ''' Skladiste, 2 Dok, 3 GodinaRacuna, the order POS_RacunIzPredracunaAsync builds. For
        ''' example, a Skladiste of 3 boxed as Short at index 1 comes back as Short 3. Changing the
        ''' order in one place only mixes up the arguments, or throws InvalidCastException where a
        ''' value cannot convert.
        ''' </summary>
        Private Function OnBeginPOS_RacunIzPredracuna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Dok As String = CType(inValues(2),String)
            Dim GodinaRacuna As Integer = CType(inValues(3),Integer)
            Return Me.BeginPOS_RacunIzPredracuna(FirmaID, Skladiste, Dok, GodinaRacuna, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate. sMessage starts at the String default (Nothing) and is then filled by the
        ''' unwrapping End overload. The result array holds sMessage at index 0 and the DataTable at
        ''' index 1, and e.Results carries these positions to the completed-event arguments.
        ''' </summary>
        Private Function OnEndPOS_RacunIzPredracuna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndPOS_RacunIzPredracuna(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync runs this completion callback after the End delegate or after a failure. It
        ''' is posted through the AsyncOperation captured when the Async method was called, so in a
        ''' UI app the handlers run on the caller's synchronization context. The check on the
        ''' event's hidden backing field skips building arguments when no handler is attached.
        ''' </summary>
        Private Sub OnPOS_RacunIzPredracunaCompleted(ByVal state As Object)
            If (Not (Me.POS_RacunIzPredracunaCompletedEvent) Is Nothing) Then
                ' The state is the InvokeAsyncCompletedEventArgs that InvokeAsync supplies. It
                ' carries the results array, any exception in Error, the Cancelled flag and the
                ' userState passed to the Async call.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_RacunIzPredracunaCompleted(Me, New LineWin.CloudRMServisi3.POS_RacunIzPredracunaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers see e.UserState as Nothing and cannot tell
        ''' overlapping calls apart by it.
        ''' </summary>
        Public Overloads Sub POS_RacunIzPredracunaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer)
            Me.POS_RacunIzPredracunaAsync(FirmaID, Skladiste, Dok, GodinaRacuna, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Returns at once and reports through the POS_RacunIzPredracunaCompleted event. The three
        ''' delegates are created on the first call and kept in this client's fields, so later calls
        ''' reuse the same instances.
        ''' </summary>
        Public Overloads Sub POS_RacunIzPredracunaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_RacunIzPredracunaDelegate Is Nothing) Then
                Me.onBeginPOS_RacunIzPredracunaDelegate = AddressOf Me.OnBeginPOS_RacunIzPredracuna
            End If
            If (Me.onEndPOS_RacunIzPredracunaDelegate Is Nothing) Then
                Me.onEndPOS_RacunIzPredracunaDelegate = AddressOf Me.OnEndPOS_RacunIzPredracuna
            End If
            If (Me.onPOS_RacunIzPredracunaCompletedDelegate Is Nothing) Then
                Me.onPOS_RacunIzPredracunaCompletedDelegate = AddressOf Me.OnPOS_RacunIzPredracunaCompleted
            End If
            ' InvokeAsync runs the begin delegate, then the end delegate, then the completion
            ' delegate. An exception thrown by the begin or end step reaches handlers as e.Error
            ' instead of being thrown from this method.
            MyBase.InvokeAsync(Me.onBeginPOS_RacunIzPredracunaDelegate, New Object() {FirmaID, Skladiste, Dok, GodinaRacuna}, Me.onEndPOS_RacunIzPredracunaDelegate, Me.onPOS_RacunIzPredracunaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the request message directly and returns the whole ByteResponse from the channel,
        ''' without unpacking.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function POS_RacuniIzPredracuna2(ByVal request As LineWin.CloudRMServisi3.POSKasaRequest) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.POS_RacuniIzPredracuna2
            Return MyBase.Channel.POS_RacuniIzPredracuna2(request)
        End Function
        
        ''' <summary>
        ''' Blocking flat-argument form: packs a POSKasaRequest, calls through the interface member,
        ''' copies sMessage and isZip into the ByRef outputs and returns the data bytes. The isZip
        ''' value is passed on as received, and nothing here decompresses data. If the call throws,
        ''' both outputs keep the caller's values.
        ''' </summary>
        Public Function POS_RacuniIzPredracuna2(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer, ByRef sMessage As String, ByRef isZip As Boolean) As Byte()
            Dim request As LineWin.CloudRMServisi3.POSKasaRequest = New LineWin.CloudRMServisi3.POSKasaRequest()
            request.FirmaID = FirmaID
            request.Skladiste = Skladiste
            request.Dok = Dok
            request.GodinaRacuna = GodinaRacuna
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).POS_RacuniIzPredracuna2(request)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Forwards the request to the channel. The IAsyncResult it returns must go to an
        ''' EndPOS_RacuniIzPredracuna2 overload on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_RacuniIzPredracuna2(ByVal request As LineWin.CloudRMServisi3.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPOS_RacuniIzPredracuna2
            Return MyBase.Channel.BeginPOS_RacuniIzPredracuna2(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same POSKasaRequest as the blocking overload, so the blocking and
        ''' asynchronous styles send an identical message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_RacuniIzPredracuna2(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi3.POSKasaRequest = New LineWin.CloudRMServisi3.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Dok = Dok
            inValue.GodinaRacuna = GodinaRacuna
            Return CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).BeginPOS_RacuniIzPredracuna2(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the pending operation on the channel, rethrowing its failure, and returns the
        ''' whole ByteResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_RacuniIzPredracuna2(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi3.ByteResponse Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPOS_RacuniIzPredracuna2
            Return MyBase.Channel.EndPOS_RacuniIzPredracuna2(result)
        End Function
        
        ''' <summary>
        ''' Fills sMessage and isZip from the response and returns its data. A caller that needs the
        ''' flag must use this overload or read isZip from the ByteResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_RacuniIzPredracuna2(ByVal result As System.IAsyncResult, ByRef sMessage As String, ByRef isZip As Boolean) As Byte()
            Dim retVal As LineWin.CloudRMServisi3.ByteResponse = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).EndPOS_RacuniIzPredracuna2(result)
            sMessage = retVal.sMessage
            isZip = retVal.isZip
            Return retVal.data
        End Function
        
        ''' <summary>
        ''' Unpacks by position as OnBeginPOS_RacunIzPredracuna does (0 FirmaID, 1 Skladiste, 2 Dok,
        ''' 3 GodinaRacuna), matching the array built in POS_RacuniIzPredracuna2Async.
        ''' </summary>
        Private Function OnBeginPOS_RacuniIzPredracuna2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Dok As String = CType(inValues(2),String)
            Dim GodinaRacuna As Integer = CType(inValues(3),Integer)
            Return Me.BeginPOS_RacuniIzPredracuna2(FirmaID, Skladiste, Dok, GodinaRacuna, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both ByRef outputs start at their type defaults, Nothing and False. The result array is
        ''' then {sMessage, isZip, data}; for example, a response with isZip True gives e.Results(1)
        ''' = True and the bytes at e.Results(2). This array has three elements where the other POS
        ''' operation has two, so data and DataTable sit at different indexes.
        ''' </summary>
        Private Function OnEndPOS_RacuniIzPredracuna2(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)()
            Dim retVal As Byte() = Me.EndPOS_RacuniIzPredracuna2(result, sMessage, isZip)
            Return New Object() {sMessage, isZip, retVal}
        End Function
        
        ''' <summary>
        ''' Raises POS_RacuniIzPredracuna2Completed only when a handler is attached. It wraps the
        ''' results, error, cancel flag and user state from InvokeAsync.
        ''' </summary>
        Private Sub OnPOS_RacuniIzPredracuna2Completed(ByVal state As Object)
            If (Not (Me.POS_RacuniIzPredracuna2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_RacuniIzPredracuna2Completed(Me, New LineWin.CloudRMServisi3.POS_RacuniIzPredracuna2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub POS_RacuniIzPredracuna2Async(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer)
            Me.POS_RacuniIzPredracuna2Async(FirmaID, Skladiste, Dok, GodinaRacuna, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates and caches its three delegates on first use, then starts InvokeAsync with the
        ''' four boxed arguments. It returns before the service replies.
        ''' </summary>
        Public Overloads Sub POS_RacuniIzPredracuna2Async(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_RacuniIzPredracuna2Delegate Is Nothing) Then
                Me.onBeginPOS_RacuniIzPredracuna2Delegate = AddressOf Me.OnBeginPOS_RacuniIzPredracuna2
            End If
            If (Me.onEndPOS_RacuniIzPredracuna2Delegate Is Nothing) Then
                Me.onEndPOS_RacuniIzPredracuna2Delegate = AddressOf Me.OnEndPOS_RacuniIzPredracuna2
            End If
            If (Me.onPOS_RacuniIzPredracuna2CompletedDelegate Is Nothing) Then
                Me.onPOS_RacuniIzPredracuna2CompletedDelegate = AddressOf Me.OnPOS_RacuniIzPredracuna2Completed
            End If
            MyBase.InvokeAsync(Me.onBeginPOS_RacuniIzPredracuna2Delegate, New Object() {FirmaID, Skladiste, Dok, GodinaRacuna}, Me.onEndPOS_RacuniIzPredracuna2Delegate, Me.onPOS_RacuniIzPredracuna2CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes loose parameters straight to the channel, with no request object. Because
        ''' sMessage is ByRef, the caller's value is sent and the value the channel writes back
        ''' replaces it.
        ''' </summary>
        Public Function KalkMP_Grid(ByVal FirmaID As String, ByVal StaID As Integer, ByVal Osnovica As Decimal, ByVal PorezPos As Decimal, ByVal Jezik As String, ByVal Sifra As String, ByVal VrstaOsnovice As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.KalkMP_Grid
            Return MyBase.Channel.KalkMP_Grid(FirmaID, StaID, Osnovica, PorezPos, Jezik, Sifra, VrstaOsnovice, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef here as well, but only its outgoing value is used; the service's reply
        ''' message comes back through EndKalkMP_Grid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkMP_Grid(ByVal FirmaID As String, ByVal StaID As Integer, ByVal Osnovica As Decimal, ByVal PorezPos As Decimal, ByVal Jezik As String, ByVal Sifra As String, ByVal VrstaOsnovice As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKalkMP_Grid
            Return MyBase.Channel.BeginKalkMP_Grid(FirmaID, StaID, Osnovica, PorezPos, Jezik, Sifra, VrstaOsnovice, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the POS End methods, sMessage comes first and the IAsyncResult second. The
        ''' channel writes the reply message into sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkMP_Grid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKalkMP_Grid
            Return MyBase.Channel.EndKalkMP_Grid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks eight values by position: 0 FirmaID, 1 StaID, 2 Osnovica, 3 PorezPos, 4 Jezik, 5
        ''' Sifra, 6 VrstaOsnovice, 7 sMessage. The local sMessage is passed ByRef to Begin, but any
        ''' change to it is not written back into inValues.
        ''' </summary>
        Private Function OnBeginKalkMP_Grid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim StaID As Integer = CType(inValues(1),Integer)
            Dim Osnovica As Decimal = CType(inValues(2),Decimal)
            Dim PorezPos As Decimal = CType(inValues(3),Decimal)
            Dim Jezik As String = CType(inValues(4),String)
            Dim Sifra As String = CType(inValues(5),String)
            Dim VrstaOsnovice As Short = CType(inValues(6),Short)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginKalkMP_Grid(FirmaID, StaID, Osnovica, PorezPos, Jezik, Sifra, VrstaOsnovice, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by EndKalkMP_Grid. The array is {sMessage,
        ''' DataSet}, so the message is at index 0 and the DataSet at index 1.
        ''' </summary>
        Private Function OnEndKalkMP_Grid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndKalkMP_Grid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KalkMP_GridCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnKalkMP_GridCompleted(ByVal state As Object)
            If (Not (Me.KalkMP_GridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent KalkMP_GridCompleted(Me, New LineWin.CloudRMServisi3.KalkMP_GridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, unlike the blocking and Begin forms. The value is only sent, and
        ''' the reply message must be read from the Completed event's results, not from the caller's
        ''' variable.
        ''' </summary>
        Public Overloads Sub KalkMP_GridAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal Osnovica As Decimal, ByVal PorezPos As Decimal, ByVal Jezik As String, ByVal Sifra As String, ByVal VrstaOsnovice As Short, ByVal sMessage As String)
            Me.KalkMP_GridAsync(FirmaID, StaID, Osnovica, PorezPos, Jezik, Sifra, VrstaOsnovice, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and boxes the eight arguments in the order
        ''' OnBeginKalkMP_Grid reads them. For example, an Osnovica of 100.50 sits at index 2 and
        ''' PorezPos at index 3. Because both are Decimal, swapping them in only one place would
        ''' still run but would silently exchange the two amounts.
        ''' </summary>
        Public Overloads Sub KalkMP_GridAsync(ByVal FirmaID As String, ByVal StaID As Integer, ByVal Osnovica As Decimal, ByVal PorezPos As Decimal, ByVal Jezik As String, ByVal Sifra As String, ByVal VrstaOsnovice As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKalkMP_GridDelegate Is Nothing) Then
                Me.onBeginKalkMP_GridDelegate = AddressOf Me.OnBeginKalkMP_Grid
            End If
            If (Me.onEndKalkMP_GridDelegate Is Nothing) Then
                Me.onEndKalkMP_GridDelegate = AddressOf Me.OnEndKalkMP_Grid
            End If
            If (Me.onKalkMP_GridCompletedDelegate Is Nothing) Then
                Me.onKalkMP_GridCompletedDelegate = AddressOf Me.OnKalkMP_GridCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKalkMP_GridDelegate, New Object() {FirmaID, StaID, Osnovica, PorezPos, Jezik, Sifra, VrstaOsnovice, sMessage}, Me.onEndKalkMP_GridDelegate, Me.onKalkMP_GridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the arguments straight to the channel. NizArtikala is sent as a single string,
        ''' and sMessage goes out and comes back through the ByRef parameter.
        ''' </summary>
        Public Function KalkMP_Grid_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal VrstaOsnovice As Short, ByVal NizArtikala As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.KalkMP_Grid_Svi
            Return MyBase.Channel.KalkMP_Grid_Svi(FirmaID, ZagID, Jezik, VrstaOsnovice, NizArtikala, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns the channel's IAsyncResult. The reply message arrives only through
        ''' EndKalkMP_Grid_Svi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkMP_Grid_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal VrstaOsnovice As Short, ByVal NizArtikala As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKalkMP_Grid_Svi
            Return MyBase.Channel.BeginKalkMP_Grid_Svi(FirmaID, ZagID, Jezik, VrstaOsnovice, NizArtikala, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes sMessage first and the IAsyncResult second. It writes the reply message into
        ''' sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkMP_Grid_Svi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKalkMP_Grid_Svi
            Return MyBase.Channel.EndKalkMP_Grid_Svi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks six values by position: 0 FirmaID, 1 ZagID, 2 Jezik, 3 VrstaOsnovice, 4
        ''' NizArtikala, 5 sMessage, matching the array built in KalkMP_Grid_SviAsync.
        ''' </summary>
        Private Function OnBeginKalkMP_Grid_Svi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Jezik As String = CType(inValues(2),String)
            Dim VrstaOsnovice As Short = CType(inValues(3),Short)
            Dim NizArtikala As String = CType(inValues(4),String)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginKalkMP_Grid_Svi(FirmaID, ZagID, Jezik, VrstaOsnovice, NizArtikala, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and the array is {sMessage, DataSet}, the same layout as
        ''' OnEndKalkMP_Grid.
        ''' </summary>
        Private Function OnEndKalkMP_Grid_Svi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndKalkMP_Grid_Svi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KalkMP_Grid_SviCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnKalkMP_Grid_SviCompleted(ByVal state As Object)
            If (Not (Me.KalkMP_Grid_SviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent KalkMP_Grid_SviCompleted(Me, New LineWin.CloudRMServisi3.KalkMP_Grid_SviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub KalkMP_Grid_SviAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal VrstaOsnovice As Short, ByVal NizArtikala As String, ByVal sMessage As String)
            Me.KalkMP_Grid_SviAsync(FirmaID, ZagID, Jezik, VrstaOsnovice, NizArtikala, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal and only sent; the reply message arrives in the Completed event's
        ''' results. The delegates are cached on first use.
        ''' </summary>
        Public Overloads Sub KalkMP_Grid_SviAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Jezik As String, ByVal VrstaOsnovice As Short, ByVal NizArtikala As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKalkMP_Grid_SviDelegate Is Nothing) Then
                Me.onBeginKalkMP_Grid_SviDelegate = AddressOf Me.OnBeginKalkMP_Grid_Svi
            End If
            If (Me.onEndKalkMP_Grid_SviDelegate Is Nothing) Then
                Me.onEndKalkMP_Grid_SviDelegate = AddressOf Me.OnEndKalkMP_Grid_Svi
            End If
            If (Me.onKalkMP_Grid_SviCompletedDelegate Is Nothing) Then
                Me.onKalkMP_Grid_SviCompletedDelegate = AddressOf Me.OnKalkMP_Grid_SviCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKalkMP_Grid_SviDelegate, New Object() {FirmaID, ZagID, Jezik, VrstaOsnovice, NizArtikala, sMessage}, Me.onEndKalkMP_Grid_SviDelegate, Me.onKalkMP_Grid_SviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends FirmaID, ZagID and the DataSet to the channel. There is no return value, so the
        ''' ByRef sMessage is the only reply the caller receives.
        ''' </summary>
        Public Sub KalkMP_Snimi_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) Implements LineWin.CloudRMServisi3.ICloudRMServisi3.KalkMP_Snimi_Svi
            MyBase.Channel.KalkMP_Snimi_Svi(FirmaID, ZagID, DS, sMessage)
        End Sub
        
        ''' <summary>
        ''' The DataSet travels as an argument of the Begin call. The reply message is read later
        ''' through EndKalkMP_Snimi_Svi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkMP_Snimi_Svi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginKalkMP_Snimi_Svi
            Return MyBase.Channel.BeginKalkMP_Snimi_Svi(FirmaID, ZagID, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns no value: it only fills sMessage, and it rethrows a failure of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndKalkMP_Snimi_Svi(ByRef sMessage As String, ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndKalkMP_Snimi_Svi
            MyBase.Channel.EndKalkMP_Snimi_Svi(sMessage, result)
        End Sub
        
        ''' <summary>
        ''' Unpacks 0 FirmaID, 1 ZagID, 2 DS (cast back to DataSet) and 3 sMessage, in the order
        ''' KalkMP_Snimi_SviAsync boxes them.
        ''' </summary>
        Private Function OnBeginKalkMP_Snimi_Svi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginKalkMP_Snimi_Svi(FirmaID, ZagID, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation has no return value, so the result array has a single element, sMessage at
        ''' index 0.
        ''' </summary>
        Private Function OnEndKalkMP_Snimi_Svi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Me.EndKalkMP_Snimi_Svi(sMessage, result)
            Return New Object() {sMessage}
        End Function
        
        ''' <summary>
        ''' Raises KalkMP_Snimi_SviCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnKalkMP_Snimi_SviCompleted(ByVal state As Object)
            If (Not (Me.KalkMP_Snimi_SviCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent KalkMP_Snimi_SviCompleted(Me, New LineWin.CloudRMServisi3.KalkMP_Snimi_SviCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub KalkMP_Snimi_SviAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.KalkMP_Snimi_SviAsync(FirmaID, ZagID, DS, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal and only sent; the reply is e.Results(0) in the Completed event.
        ''' </summary>
        Public Overloads Sub KalkMP_Snimi_SviAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKalkMP_Snimi_SviDelegate Is Nothing) Then
                Me.onBeginKalkMP_Snimi_SviDelegate = AddressOf Me.OnBeginKalkMP_Snimi_Svi
            End If
            If (Me.onEndKalkMP_Snimi_SviDelegate Is Nothing) Then
                Me.onEndKalkMP_Snimi_SviDelegate = AddressOf Me.OnEndKalkMP_Snimi_Svi
            End If
            If (Me.onKalkMP_Snimi_SviCompletedDelegate Is Nothing) Then
                Me.onKalkMP_Snimi_SviCompletedDelegate = AddressOf Me.OnKalkMP_Snimi_SviCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKalkMP_Snimi_SviDelegate, New Object() {FirmaID, ZagID, DS, sMessage}, Me.onEndKalkMP_Snimi_SviDelegate, Me.onKalkMP_Snimi_SviCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a Decimal from the channel. The Short and both Date arguments pass through
        ''' unchanged, and there is no sMessage output.
        ''' </summary>
        Public Function MaksimalniDugPartnera_Preostalo(ByVal FirmaID As String, ByVal ZaPartnera As String, ByVal MaksimalniDug As Decimal, ByVal TipDug As Short, ByVal NaDan As Date, ByVal vrijediOd As Date) As Decimal Implements LineWin.CloudRMServisi3.ICloudRMServisi3.MaksimalniDugPartnera_Preostalo
            Return MyBase.Channel.MaksimalniDugPartnera_Preostalo(FirmaID, ZaPartnera, MaksimalniDug, TipDug, NaDan, vrijediOd)
        End Function
        
        ''' <summary>
        ''' Forwards all six arguments. The Decimal result is obtained with
        ''' EndMaksimalniDugPartnera_Preostalo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginMaksimalniDugPartnera_Preostalo(ByVal FirmaID As String, ByVal ZaPartnera As String, ByVal MaksimalniDug As Decimal, ByVal TipDug As Short, ByVal NaDan As Date, ByVal vrijediOd As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginMaksimalniDugPartnera_Preostalo
            Return MyBase.Channel.BeginMaksimalniDugPartnera_Preostalo(FirmaID, ZaPartnera, MaksimalniDug, TipDug, NaDan, vrijediOd, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns the Decimal, rethrowing any failure of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndMaksimalniDugPartnera_Preostalo(ByVal result As System.IAsyncResult) As Decimal Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndMaksimalniDugPartnera_Preostalo
            Return MyBase.Channel.EndMaksimalniDugPartnera_Preostalo(result)
        End Function
        
        ''' <summary>
        ''' Unpacks 0 FirmaID, 1 ZaPartnera, 2 MaksimalniDug, 3 TipDug, 4 NaDan, 5 vrijediOd. NaDan
        ''' and vrijediOd are both Date, so exchanging their positions would compile and run but
        ''' send the two dates swapped.
        ''' </summary>
        Private Function OnBeginMaksimalniDugPartnera_Preostalo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaPartnera As String = CType(inValues(1),String)
            Dim MaksimalniDug As Decimal = CType(inValues(2),Decimal)
            Dim TipDug As Short = CType(inValues(3),Short)
            Dim NaDan As Date = CType(inValues(4),Date)
            Dim vrijediOd As Date = CType(inValues(5),Date)
            Return Me.BeginMaksimalniDugPartnera_Preostalo(FirmaID, ZaPartnera, MaksimalniDug, TipDug, NaDan, vrijediOd, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Decimal result is boxed as the only element, index 0. With no ByRef outputs there is
        ''' nothing else to return.
        ''' </summary>
        Private Function OnEndMaksimalniDugPartnera_Preostalo(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Decimal = Me.EndMaksimalniDugPartnera_Preostalo(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises MaksimalniDugPartnera_PreostaloCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnMaksimalniDugPartnera_PreostaloCompleted(ByVal state As Object)
            If (Not (Me.MaksimalniDugPartnera_PreostaloCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent MaksimalniDugPartnera_PreostaloCompleted(Me, New LineWin.CloudRMServisi3.MaksimalniDugPartnera_PreostaloCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub MaksimalniDugPartnera_PreostaloAsync(ByVal FirmaID As String, ByVal ZaPartnera As String, ByVal MaksimalniDug As Decimal, ByVal TipDug As Short, ByVal NaDan As Date, ByVal vrijediOd As Date)
            Me.MaksimalniDugPartnera_PreostaloAsync(FirmaID, ZaPartnera, MaksimalniDug, TipDug, NaDan, vrijediOd, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and boxes the six arguments in the order
        ''' OnBeginMaksimalniDugPartnera_Preostalo reads them.
        ''' </summary>
        Public Overloads Sub MaksimalniDugPartnera_PreostaloAsync(ByVal FirmaID As String, ByVal ZaPartnera As String, ByVal MaksimalniDug As Decimal, ByVal TipDug As Short, ByVal NaDan As Date, ByVal vrijediOd As Date, ByVal userState As Object)
            If (Me.onBeginMaksimalniDugPartnera_PreostaloDelegate Is Nothing) Then
                Me.onBeginMaksimalniDugPartnera_PreostaloDelegate = AddressOf Me.OnBeginMaksimalniDugPartnera_Preostalo
            End If
            If (Me.onEndMaksimalniDugPartnera_PreostaloDelegate Is Nothing) Then
                Me.onEndMaksimalniDugPartnera_PreostaloDelegate = AddressOf Me.OnEndMaksimalniDugPartnera_Preostalo
            End If
            If (Me.onMaksimalniDugPartnera_PreostaloCompletedDelegate Is Nothing) Then
                Me.onMaksimalniDugPartnera_PreostaloCompletedDelegate = AddressOf Me.OnMaksimalniDugPartnera_PreostaloCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginMaksimalniDugPartnera_PreostaloDelegate, New Object() {FirmaID, ZaPartnera, MaksimalniDug, TipDug, NaDan, vrijediOd}, Me.onEndMaksimalniDugPartnera_PreostaloDelegate, Me.onMaksimalniDugPartnera_PreostaloCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a String from the channel. OdDatuma and DoDatuma are sent as given, with no
        ''' check here that one comes before the other.
        ''' </summary>
        Public Function Fakture_KreiranjeFaktureZavodu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.Fakture_KreiranjeFaktureZavodu
            Return MyBase.Channel.Fakture_KreiranjeFaktureZavodu(FirmaID, ZagID, OdDatuma, DoDatuma, SkladID)
        End Function
        
        ''' <summary>
        ''' Forwards the five arguments and returns the channel's IAsyncResult for
        ''' EndFakture_KreiranjeFaktureZavodu.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_KreiranjeFaktureZavodu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal SkladID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginFakture_KreiranjeFaktureZavodu
            Return MyBase.Channel.BeginFakture_KreiranjeFaktureZavodu(FirmaID, ZagID, OdDatuma, DoDatuma, SkladID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns the String, rethrowing any failure of the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_KreiranjeFaktureZavodu(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndFakture_KreiranjeFaktureZavodu
            Return MyBase.Channel.EndFakture_KreiranjeFaktureZavodu(result)
        End Function
        
    End Class
    
End Namespace
