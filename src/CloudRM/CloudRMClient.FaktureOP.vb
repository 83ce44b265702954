' Forwards a set of ICloudRM service operations through the WCF client channel. Each operation is
' offered as a blocking call and as a Begin/End pair, and most are also offered as an event-based
' XxxAsync call. On the event-based path, XxxAsync packs the arguments into an Object array and
' passes three cached delegates to ClientBase.InvokeAsync. The base class first calls OnBeginXxx,
' which unpacks the array by position and starts the Begin call, then OnEndXxx, which finishes the
' call and packs any ByRef outputs followed by the return value into a result array, and finally
' OnXxxCompleted, which raises XxxCompleted. The packing order in XxxAsync and the unpacking order
' in OnBeginXxx are kept in step by hand, and handlers read results by index, so changing a
' signature means changing every one of these places together.
Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Event-based start of the Kreiraj operation. It returns at once, and the outcome arrives
        ''' later through the completion delegate rather than as a return value. The twelve
        ''' arguments reach the Begin side only through the Object array built below, so each
        ''' argument's position in that array is the index the begin handler must read it from.
        ''' </summary>
        Public Sub Fakture_OP_KreirajAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojRata As Integer, ByVal DatumPrveRate As Date, ByVal PDVuPrvojRati As Short, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal isHronoloski As Boolean, ByVal userState As Object)
            ' Each of the three delegates is created on the first call only and kept in its field.
            ' Later calls on the same client reuse those delegate instances instead of allocating
            ' new ones.
            If (Me.onBeginFakture_OP_KreirajDelegate Is Nothing) Then
                Me.onBeginFakture_OP_KreirajDelegate = AddressOf Me.OnBeginFakture_OP_Kreiraj
            End If
            If (Me.onEndFakture_OP_KreirajDelegate Is Nothing) Then
                Me.onEndFakture_OP_KreirajDelegate = AddressOf Me.OnEndFakture_OP_Kreiraj
            End If
            ' The completion delegate is what finally raises the public event. The begin and end
            ' delegates only move arguments and results between array form and the channel.
            If (Me.onFakture_OP_KreirajCompletedDelegate Is Nothing) Then
                Me.onFakture_OP_KreirajCompletedDelegate = AddressOf Me.OnFakture_OP_KreirajCompleted
            End If
            ' InvokeAsync calls the begin delegate with this array, calls the end delegate when
            ' the channel operation finishes, and then calls the completion delegate with an
            ' InvokeAsyncCompletedEventArgs carrying the results or error and userState. The
            ' completion is posted through the synchronization context captured at this call, so a
            ' call started from a UI thread gets its handler back on that thread.
            MyBase.InvokeAsync(Me.onBeginFakture_OP_KreirajDelegate, New Object() {FirmaID, RMZ_ID, BrojRata, DatumPrveRate, PDVuPrvojRati, VPV, MPV, PDV, BrojFakture, DatumFakture, PartnerID, isHronoloski}, Me.onEndFakture_OP_KreirajDelegate, Me.onFakture_OP_KreirajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: waits on the channel until the service replies and returns its String
        ''' reply unchanged. A fault or communication failure surfaces here as an exception, not as
        ''' a return value.
        ''' </summary>
        Public Function Fakture_OP_Zatvori_PoRacunu(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String) As String Implements LineWin.CloudRM.ICloudRM.Fakture_OP_Zatvori_PoRacunu
            Return MyBase.Channel.Fakture_OP_Zatvori_PoRacunu(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID)
        End Function
        
        ''' <summary>
        ''' The Advanced attribute hides this Begin/End pair from everyday IntelliSense. A caller
        ''' using the pair must pass the IAsyncResult from Begin to the matching End, which
        ''' completes the call and rethrows any failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_Zatvori_PoRacunu(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_Zatvori_PoRacunu
            Return MyBase.Channel.BeginFakture_OP_Zatvori_PoRacunu(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply has arrived if it has not yet, then returns the service's String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_Zatvori_PoRacunu(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_Zatvori_PoRacunu
            Return MyBase.Channel.EndFakture_OP_Zatvori_PoRacunu(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the begin-delegate signature that InvokeAsync expects. It restores the five
        ''' typed arguments from positions 0 (FirmaID) through 4 (PartnerID) and starts the channel
        ''' call with the callback and state supplied by the base class.
        ''' </summary>
        Private Function OnBeginFakture_OP_Zatvori_PoRacunu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The index order here must match the array built in Fakture_OP_Zatvori_PoRacunuAsync.
            ' Swapping two entries there would hand the wrong value to the wrong parameter here.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim BrojFakture As String = CType(inValues(2),String)
            Dim DatumFakture As Date = CType(inValues(3),Date)
            Dim PartnerID As String = CType(inValues(4),String)
            Return Me.BeginFakture_OP_Zatvori_PoRacunu(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter: finishes the channel call and wraps the single String reply as element 0 of
        ''' the result array, which becomes e.Results in the completion step. An exception thrown by
        ''' End is caught by InvokeAsync and reported through e.Error instead of propagating.
        ''' </summary>
        Private Function OnEndFakture_OP_Zatvori_PoRacunu(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_OP_Zatvori_PoRacunu(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the completion path. When nobody has subscribed to
        ''' Fakture_OP_Zatvori_PoRacunuCompleted, the hidden event field is Nothing, and the results
        ''' are dropped without building event args.
        ''' </summary>
        Private Sub OnFakture_OP_Zatvori_PoRacunuCompleted(ByVal state As Object)
            If (Not (Me.Fakture_OP_Zatvori_PoRacunuCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs produced by InvokeAsync.
                ' Its Results, Error, Cancelled and UserState are handed to the operation-specific
                ' args type that subscribers receive.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_OP_Zatvori_PoRacunuCompleted(Me, New Fakture_OP_Zatvori_PoRacunuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Handlers then cannot tell
        ''' concurrent calls of this operation apart by e.UserState.
        ''' </summary>
        Public Sub Fakture_OP_Zatvori_PoRacunuAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String)
            Me.Fakture_OP_Zatvori_PoRacunuAsync(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same wiring as Fakture_OP_KreirajAsync but with its own three delegate fields. The array
        ''' has five entries in the order FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID.
        ''' </summary>
        Public Sub Fakture_OP_Zatvori_PoRacunuAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal userState As Object)
            If (Me.onBeginFakture_OP_Zatvori_PoRacunuDelegate Is Nothing) Then
                Me.onBeginFakture_OP_Zatvori_PoRacunuDelegate = AddressOf Me.OnBeginFakture_OP_Zatvori_PoRacunu
            End If
            If (Me.onEndFakture_OP_Zatvori_PoRacunuDelegate Is Nothing) Then
                Me.onEndFakture_OP_Zatvori_PoRacunuDelegate = AddressOf Me.OnEndFakture_OP_Zatvori_PoRacunu
            End If
            If (Me.onFakture_OP_Zatvori_PoRacunuCompletedDelegate Is Nothing) Then
                Me.onFakture_OP_Zatvori_PoRacunuCompletedDelegate = AddressOf Me.OnFakture_OP_Zatvori_PoRacunuCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_OP_Zatvori_PoRacunuDelegate, New Object() {FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID}, Me.onEndFakture_OP_Zatvori_PoRacunuDelegate, Me.onFakture_OP_Zatvori_PoRacunuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same arguments and returns a String like Fakture_OP_Zatvori_PoRacunu, but
        ''' calls a different contract operation on the channel. The client does nothing to choose
        ''' between the two; the caller decides which one runs.
        ''' </summary>
        Public Function Fakture_OP_Zatvori_Hronoloski(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String) As String Implements LineWin.CloudRM.ICloudRM.Fakture_OP_Zatvori_Hronoloski
            Return MyBase.Channel.Fakture_OP_Zatvori_Hronoloski(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID)
        End Function
        
        ''' <summary>
        ''' Begin half of the Hronoloski pair; the String reply is obtained only from
        ''' EndFakture_OP_Zatvori_Hronoloski with the IAsyncResult returned here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_Zatvori_Hronoloski(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_Zatvori_Hronoloski
            Return MyBase.Channel.BeginFakture_OP_Zatvori_Hronoloski(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_Zatvori_Hronoloski(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_Zatvori_Hronoloski
            Return MyBase.Channel.EndFakture_OP_Zatvori_Hronoloski(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the same five positions as OnBeginFakture_OP_Zatvori_PoRacunu, so both Async
        ''' methods build their arrays in the same layout.
        ''' </summary>
        Private Function OnBeginFakture_OP_Zatvori_Hronoloski(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim BrojFakture As String = CType(inValues(2),String)
            Dim DatumFakture As Date = CType(inValues(3),Date)
            Dim PartnerID As String = CType(inValues(4),String)
            Return Me.BeginFakture_OP_Zatvori_Hronoloski(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply at index 0 of the result array handed to the completion step.
        ''' </summary>
        Private Function OnEndFakture_OP_Zatvori_Hronoloski(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_OP_Zatvori_Hronoloski(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises only the Hronoloski event; without subscribers the results are discarded.
        ''' </summary>
        Private Sub OnFakture_OP_Zatvori_HronoloskiCompleted(ByVal state As Object)
            If (Not (Me.Fakture_OP_Zatvori_HronoloskiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_OP_Zatvori_HronoloskiCompleted(Me, New Fakture_OP_Zatvori_HronoloskiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, like the other short overloads.
        ''' </summary>
        Public Sub Fakture_OP_Zatvori_HronoloskiAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String)
            Me.Fakture_OP_Zatvori_HronoloskiAsync(FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Separate delegate fields keep the PoRacunu and Hronoloski paths from sharing a
        ''' completion handler, so each call raises only its own event.
        ''' </summary>
        Public Sub Fakture_OP_Zatvori_HronoloskiAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal PartnerID As String, ByVal userState As Object)
            If (Me.onBeginFakture_OP_Zatvori_HronoloskiDelegate Is Nothing) Then
                Me.onBeginFakture_OP_Zatvori_HronoloskiDelegate = AddressOf Me.OnBeginFakture_OP_Zatvori_Hronoloski
            End If
            If (Me.onEndFakture_OP_Zatvori_HronoloskiDelegate Is Nothing) Then
                Me.onEndFakture_OP_Zatvori_HronoloskiDelegate = AddressOf Me.OnEndFakture_OP_Zatvori_Hronoloski
            End If
            If (Me.onFakture_OP_Zatvori_HronoloskiCompletedDelegate Is Nothing) Then
                Me.onFakture_OP_Zatvori_HronoloskiCompletedDelegate = AddressOf Me.OnFakture_OP_Zatvori_HronoloskiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_OP_Zatvori_HronoloskiDelegate, New Object() {FirmaID, RMZ_ID, BrojFakture, DatumFakture, PartnerID}, Me.onEndFakture_OP_Zatvori_HronoloskiDelegate, Me.onFakture_OP_Zatvori_HronoloskiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking report call with eight ByRef parameters. Their incoming values are sent to the
        ''' service, and after the reply the variables are overwritten with the service's values,
        ''' alongside the returned DataSet. In Visual Basic an expression passed to a ByRef
        ''' parameter goes through a temporary, so callers must pass variables to see the outputs.
        ''' </summary>
        Public Function Fakture_OP_Report(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByRef BrojFakture As String, ByRef DatumFakture As Date, ByRef Partner As String, ByRef VPV As Decimal, ByRef MPV As Decimal, ByRef PDV As Decimal, ByRef Primalac As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Fakture_OP_Report
            Return MyBase.Channel.Fakture_OP_Report(FirmaID, RMZ_ID, BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage)
        End Function
        
        ''' <summary>
        ''' The output values come back only through the ByRef parameters of EndFakture_OP_Report,
        ''' so callers read them after End, not after Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_Report(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByRef BrojFakture As String, ByRef DatumFakture As Date, ByRef Partner As String, ByRef VPV As Decimal, ByRef MPV As Decimal, ByRef PDV As Decimal, ByRef Primalac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_Report
            Return MyBase.Channel.BeginFakture_OP_Report(FirmaID, RMZ_ID, BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Receives the service's outputs through its first eight ByRef parameters and the DataSet
        ''' as the return value. The IAsyncResult comes last, after the outputs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_Report(ByRef BrojFakture As String, ByRef DatumFakture As Date, ByRef Partner As String, ByRef VPV As Decimal, ByRef MPV As Decimal, ByRef PDV As Decimal, ByRef Primalac As String, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_Report
            Return MyBase.Channel.EndFakture_OP_Report(BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks ten inputs at indexes 0 to 9 in the order Fakture_OP_ReportAsync packed them.
        ''' The locals are then passed ByRef into BeginFakture_OP_Report, so nothing that happens to
        ''' them can reach the caller's arguments, which went into the array ByVal.
        ''' </summary>
        Private Function OnBeginFakture_OP_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim BrojFakture As String = CType(inValues(2),String)
            Dim DatumFakture As Date = CType(inValues(3),Date)
            Dim Partner As String = CType(inValues(4),String)
            Dim VPV As Decimal = CType(inValues(5),Decimal)
            Dim MPV As Decimal = CType(inValues(6),Decimal)
            Dim PDV As Decimal = CType(inValues(7),Decimal)
            Dim Primalac As String = CType(inValues(8),String)
            Dim sMessage As String = CType(inValues(9),String)
            Return Me.BeginFakture_OP_Report(FirmaID, RMZ_ID, BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the report outputs. Each ByRef target first gets its type's default value:
        ''' Nothing for String, zero for Decimal, and the default Date.
        ''' </summary>
        Private Function OnEndFakture_OP_Report(ByVal result As System.IAsyncResult) As Object()
            Dim BrojFakture As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim DatumFakture As Date = Me.GetDefaultValueForInitialization(Of Date)()
            Dim Partner As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim VPV As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim MPV As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim PDV As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)()
            Dim Primalac As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            ' End returns the DataSet and overwrites the eight locals through ByRef. If End
            ' throws, the packing below never runs, and InvokeAsync reports the exception instead.
            Dim retVal As System.Data.DataSet = Me.EndFakture_OP_Report(BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage, result)
            ' Result layout: indexes 0 to 7 hold the outputs in parameter order (BrojFakture,
            ' DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage), and index 8 holds the
            ' DataSet. Anything reading e.Results depends on these positions, so adding an output
            ' would move the DataSet to index 9.
            Return New Object() {BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the nine-element result array to Fakture_OP_ReportCompleted subscribers, if
        ''' there are any.
        ''' </summary>
        Private Sub OnFakture_OP_ReportCompleted(ByVal state As Object)
            If (Not (Me.Fakture_OP_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_OP_ReportCompleted(Me, New Fakture_OP_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The event-based path takes every report argument ByVal, so the caller gets the outputs
        ''' only through the completion event, never through its own variables.
        ''' </summary>
        Public Sub Fakture_OP_ReportAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal Partner As String, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal Primalac As String, ByVal sMessage As String)
            Me.Fakture_OP_ReportAsync(FirmaID, RMZ_ID, BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage, Nothing)
        End Sub
        
        Public Sub Fakture_OP_ReportAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal BrojFakture As String, ByVal DatumFakture As Date, ByVal Partner As String, ByVal VPV As Decimal, ByVal MPV As Decimal, ByVal PDV As Decimal, ByVal Primalac As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFakture_OP_ReportDelegate Is Nothing) Then
                Me.onBeginFakture_OP_ReportDelegate = AddressOf Me.OnBeginFakture_OP_Report
            End If
            If (Me.onEndFakture_OP_ReportDelegate Is Nothing) Then
                Me.onEndFakture_OP_ReportDelegate = AddressOf Me.OnEndFakture_OP_Report
            End If
            If (Me.onFakture_OP_ReportCompletedDelegate Is Nothing) Then
                Me.onFakture_OP_ReportCompletedDelegate = AddressOf Me.OnFakture_OP_ReportCompleted
            End If
            ' Ten-element input array. Its order is the contract that OnBeginFakture_OP_Report
            ' reads back by index.
            MyBase.InvokeAsync(Me.onBeginFakture_OP_ReportDelegate, New Object() {FirmaID, RMZ_ID, BrojFakture, DatumFakture, Partner, VPV, MPV, PDV, Primalac, sMessage}, Me.onEndFakture_OP_ReportDelegate, Me.onFakture_OP_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking two Date values and a Boolean flag. sMessage is sent, then
        ''' overwritten on return with the service's value, and the DataSet is the return value. The
        ''' dates are forwarded as given, with no check on their order.
        ''' </summary>
        Public Function Fakture_OP_Manager(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal isSamoHronoloski As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Fakture_OP_Manager
            Return MyBase.Channel.Fakture_OP_Manager(FirmaID, OdDat, DoDat_StanjeNaDan, isSamoHronoloski, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_Manager(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal isSamoHronoloski As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_Manager
            Return MyBase.Channel.BeginFakture_OP_Manager(FirmaID, OdDat, DoDat_StanjeNaDan, isSamoHronoloski, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the service's message into sMessage and returns the DataSet. Must be given the
        ''' IAsyncResult from BeginFakture_OP_Manager.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_Manager(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_Manager
            Return MyBase.Channel.EndFakture_OP_Manager(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Five-position unpack: 0 FirmaID, 1 OdDat, 2 DoDat_StanjeNaDan, 3 isSamoHronoloski, 4
        ''' sMessage. The Date and Boolean values travel boxed in the array.
        ''' </summary>
        Private Function OnBeginFakture_OP_Manager(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat_StanjeNaDan As Date = CType(inValues(2),Date)
            Dim isSamoHronoloski As Boolean = CType(inValues(3),Boolean)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginFakture_OP_Manager(FirmaID, OdDat, DoDat_StanjeNaDan, isSamoHronoloski, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled in by End. The result array holds it at index 0
        ''' and the DataSet at index 1, the same outputs-first order as the report operation.
        ''' </summary>
        Private Function OnEndFakture_OP_Manager(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndFakture_OP_Manager(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the two-element result array to Fakture_OP_ManagerCompleted subscribers.
        ''' </summary>
        Private Sub OnFakture_OP_ManagerCompleted(ByVal state As Object)
            If (Not (Me.Fakture_OP_ManagerCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_OP_ManagerCompleted(Me, New Fakture_OP_ManagerCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. sMessage here is only an input; its returned value arrives
        ''' in the event results.
        ''' </summary>
        Public Sub Fakture_OP_ManagerAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal isSamoHronoloski As Boolean, ByVal sMessage As String)
            Me.Fakture_OP_ManagerAsync(FirmaID, OdDat, DoDat_StanjeNaDan, isSamoHronoloski, sMessage, Nothing)
        End Sub
        
        Public Sub Fakture_OP_ManagerAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal isSamoHronoloski As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFakture_OP_ManagerDelegate Is Nothing) Then
                Me.onBeginFakture_OP_ManagerDelegate = AddressOf Me.OnBeginFakture_OP_Manager
            End If
            If (Me.onEndFakture_OP_ManagerDelegate Is Nothing) Then
                Me.onEndFakture_OP_ManagerDelegate = AddressOf Me.OnEndFakture_OP_Manager
            End If
            If (Me.onFakture_OP_ManagerCompletedDelegate Is Nothing) Then
                Me.onFakture_OP_ManagerCompletedDelegate = AddressOf Me.OnFakture_OP_ManagerCompleted
            End If
            ' Five-element array in the same order that OnBeginFakture_OP_Manager reads it.
            MyBase.InvokeAsync(Me.onBeginFakture_OP_ManagerDelegate, New Object() {FirmaID, OdDat, DoDat_StanjeNaDan, isSamoHronoloski, sMessage}, Me.onEndFakture_OP_ManagerDelegate, Me.onFakture_OP_ManagerCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking FirmaID and one RMZ_ID and returning the service's String reply.
        ''' The client forwards the values as given, so a zero or negative id still reaches the
        ''' service.
        ''' </summary>
        Public Function Fakture_OP_Obrisi(ByVal FirmaID As String, ByVal RMZ_ID As Integer) As String Implements LineWin.CloudRM.ICloudRM.Fakture_OP_Obrisi
            Return MyBase.Channel.Fakture_OP_Obrisi(FirmaID, RMZ_ID)
        End Function
        
        ''' <summary>
        ''' Begin half; the String reply comes from EndFakture_OP_Obrisi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_Obrisi(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_Obrisi
            Return MyBase.Channel.BeginFakture_OP_Obrisi(FirmaID, RMZ_ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_Obrisi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_Obrisi
            Return MyBase.Channel.EndFakture_OP_Obrisi(result)
        End Function
        
        ''' <summary>
        ''' Two-position unpack: 0 FirmaID, 1 RMZ_ID.
        ''' </summary>
        Private Function OnBeginFakture_OP_Obrisi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFakture_OP_Obrisi(FirmaID, RMZ_ID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single String reply at index 0 of the result array.
        ''' </summary>
        Private Function OnEndFakture_OP_Obrisi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndFakture_OP_Obrisi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_OP_ObrisiCompleted only when there are subscribers.
        ''' </summary>
        Private Sub OnFakture_OP_ObrisiCompleted(ByVal state As Object)
            If (Not (Me.Fakture_OP_ObrisiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_OP_ObrisiCompleted(Me, New Fakture_OP_ObrisiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub Fakture_OP_ObrisiAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer)
            Me.Fakture_OP_ObrisiAsync(FirmaID, RMZ_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other Async methods, this returns before the service answers. A caller that
        ''' needs the reply must subscribe to Fakture_OP_ObrisiCompleted before calling.
        ''' </summary>
        Public Sub Fakture_OP_ObrisiAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal userState As Object)
            If (Me.onBeginFakture_OP_ObrisiDelegate Is Nothing) Then
                Me.onBeginFakture_OP_ObrisiDelegate = AddressOf Me.OnBeginFakture_OP_Obrisi
            End If
            If (Me.onEndFakture_OP_ObrisiDelegate Is Nothing) Then
                Me.onEndFakture_OP_ObrisiDelegate = AddressOf Me.OnEndFakture_OP_Obrisi
            End If
            If (Me.onFakture_OP_ObrisiCompletedDelegate Is Nothing) Then
                Me.onFakture_OP_ObrisiCompletedDelegate = AddressOf Me.OnFakture_OP_ObrisiCompleted
            End If
            ' Two-element array matching OnBeginFakture_OP_Obrisi.
            MyBase.InvokeAsync(Me.onBeginFakture_OP_ObrisiDelegate, New Object() {FirmaID, RMZ_ID}, Me.onEndFakture_OP_ObrisiDelegate, Me.onFakture_OP_ObrisiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends ZagIDs as a single String exactly as given. The client does not split or validate
        ''' it, so its format is whatever the service expects. bImaDDC is forwarded unchanged.
        ''' </summary>
        Public Function DeleteZagFaktVise(ByVal FirmaID As String, ByVal ZagIDs As String, ByVal bImaDDC As Boolean) As String Implements LineWin.CloudRM.ICloudRM.DeleteZagFaktVise
            Return MyBase.Channel.DeleteZagFaktVise(FirmaID, ZagIDs, bImaDDC)
        End Function
        
        ''' <summary>
        ''' Begin half; the String reply comes from EndDeleteZagFaktVise.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteZagFaktVise(ByVal FirmaID As String, ByVal ZagIDs As String, ByVal bImaDDC As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDeleteZagFaktVise
            Return MyBase.Channel.BeginDeleteZagFaktVise(FirmaID, ZagIDs, bImaDDC, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteZagFaktVise(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndDeleteZagFaktVise
            Return MyBase.Channel.EndDeleteZagFaktVise(result)
        End Function
        
        ''' <summary>
        ''' Three-position unpack: 0 FirmaID, 1 ZagIDs, 2 bImaDDC.
        ''' </summary>
        Private Function OnBeginDeleteZagFaktVise(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagIDs As String = CType(inValues(1),String)
            Dim bImaDDC As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginDeleteZagFaktVise(FirmaID, ZagIDs, bImaDDC, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single String reply at index 0 of the result array.
        ''' </summary>
        Private Function OnEndDeleteZagFaktVise(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDeleteZagFaktVise(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises DeleteZagFaktViseCompleted only when there are subscribers.
        ''' </summary>
        Private Sub OnDeleteZagFaktViseCompleted(ByVal state As Object)
            If (Not (Me.DeleteZagFaktViseCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteZagFaktViseCompleted(Me, New DeleteZagFaktViseCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Sub DeleteZagFaktViseAsync(ByVal FirmaID As String, ByVal ZagIDs As String, ByVal bImaDDC As Boolean)
            Me.DeleteZagFaktViseAsync(FirmaID, ZagIDs, bImaDDC, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other Async methods, with its own three fields.
        ''' </summary>
        Public Sub DeleteZagFaktViseAsync(ByVal FirmaID As String, ByVal ZagIDs As String, ByVal bImaDDC As Boolean, ByVal userState As Object)
            If (Me.onBeginDeleteZagFaktViseDelegate Is Nothing) Then
                Me.onBeginDeleteZagFaktViseDelegate = AddressOf Me.OnBeginDeleteZagFaktVise
            End If
            If (Me.onEndDeleteZagFaktViseDelegate Is Nothing) Then
                Me.onEndDeleteZagFaktViseDelegate = AddressOf Me.OnEndDeleteZagFaktVise
            End If
            If (Me.onDeleteZagFaktViseCompletedDelegate Is Nothing) Then
                Me.onDeleteZagFaktViseCompletedDelegate = AddressOf Me.OnDeleteZagFaktViseCompleted
            End If
            ' Three-element array in the order OnBeginDeleteZagFaktVise reads it.
            MyBase.InvokeAsync(Me.onBeginDeleteZagFaktViseDelegate, New Object() {FirmaID, ZagIDs, bImaDDC}, Me.onEndDeleteZagFaktViseDelegate, Me.onDeleteZagFaktViseCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same two Date inputs as Fakture_OP_Manager but no Boolean flag.
        ''' sMessage is sent and then overwritten with the service's value, and the DataSet is the
        ''' return value.
        ''' </summary>
        Public Function Fakture_OP_Manager_Fakture(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Fakture_OP_Manager_Fakture
            Return MyBase.Channel.Fakture_OP_Manager_Fakture(FirmaID, OdDat, DoDat_StanjeNaDan, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half; the output value of sMessage is delivered by EndFakture_OP_Manager_Fakture,
        ''' so read it only after End returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_OP_Manager_Fakture(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_OP_Manager_Fakture
            Return MyBase.Channel.BeginFakture_OP_Manager_Fakture(FirmaID, OdDat, DoDat_StanjeNaDan, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply has arrived if needed, writes the message into sMessage and
        ''' returns the DataSet. Needs the IAsyncResult from BeginFakture_OP_Manager_Fakture.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_OP_Manager_Fakture(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFakture_OP_Manager_Fakture
            Return MyBase.Channel.EndFakture_OP_Manager_Fakture(sMessage, result)
        End Function
        
    End Class
    
End Namespace
