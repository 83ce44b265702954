' Wraps remote service operations for callers in three styles: a blocking call that forwards
' straight to the WCF channel, a Begin/End pair in the IAsyncResult pattern, and an event-based
' XxxAsync method driven by ClientBase.InvokeAsync. For the event-based style, XxxAsync packs its
' arguments into an Object array and lazily caches three delegates in instance fields. InvokeAsync
' then calls OnBeginXxx, which unpacks the array by position and calls BeginXxx. On completion it
' calls OnEndXxx, which calls EndXxx and repacks any ByRef outputs followed by the return value
' into a new array. Finally OnXxxCompleted turns that array into a typed event-args object and
' raises XxxCompleted. The Report_KarticeRM_Byte operation goes through request/response message
' objects, and its flat overloads copy fields into and out of them.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Uses the same event-based pattern as the other XxxAsync methods here. The three
        ''' delegates are built on first use and kept in fields, so later calls on this client reuse
        ''' them. The array order FirmaID, ZagID, sErr is the only link to the begin handler, which
        ''' receives this exact array from InvokeAsync and must read the values back by the same
        ''' positions.
        ''' </summary>
        Public Overloads Sub KontrolaCijena_PopulateGridAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal sErr As String, ByVal userState As Object)
            ' Delegates are created only when their field is still Nothing, so each one is
            ' allocated at most once per client instance and then shared by all later calls of
            ' this operation.
            If (Me.onBeginKontrolaCijena_PopulateGridDelegate Is Nothing) Then
                Me.onBeginKontrolaCijena_PopulateGridDelegate = AddressOf Me.OnBeginKontrolaCijena_PopulateGrid
            End If
            If (Me.onEndKontrolaCijena_PopulateGridDelegate Is Nothing) Then
                Me.onEndKontrolaCijena_PopulateGridDelegate = AddressOf Me.OnEndKontrolaCijena_PopulateGrid
            End If
            If (Me.onKontrolaCijena_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onKontrolaCijena_PopulateGridCompletedDelegate = AddressOf Me.OnKontrolaCijena_PopulateGridCompleted
            End If
            ' InvokeAsync calls the begin delegate with the packed values and, when the call
            ' finishes, calls the end delegate. It then posts the completion delegate with an
            ' InvokeAsyncCompletedEventArgs carrying the results, any error, the cancel flag and
            ' userState. That post goes to the synchronization context captured when InvokeAsync
            ' was called, so handlers run there.
            MyBase.InvokeAsync(Me.onBeginKontrolaCijena_PopulateGridDelegate, New Object() {FirmaID, ZagID, sErr}, Me.onEndKontrolaCijena_PopulateGridDelegate, Me.onKontrolaCijena_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: hands the three values to the channel and returns whatever DataSet the
        ''' service replies with. dsNiz travels to the service as serialized data, so changes the
        ''' service makes to it do not show up in the caller's DataSet. Only the returned DataSet
        ''' carries the reply.
        ''' </summary>
        Public Function PrintFakturaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String) As System.Data.DataSet Implements ICloudRM.PrintFakturaZbirno
            Return MyBase.Channel.PrintFakturaZbirno(FirmaID, dsNiz, OrderField)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; the returned IAsyncResult must later be passed to
        ''' EndPrintFakturaZbirno to get the DataSet or to surface a fault. The Advanced attribute
        ''' only hides the method from default IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginPrintFakturaZbirno(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintFakturaZbirno
            Return MyBase.Channel.BeginPrintFakturaZbirno(FirmaID, dsNiz, OrderField, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call tied to result has finished. If the service faulted or the channel
        ''' failed, the exception is rethrown here rather than in the Begin method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndPrintFakturaZbirno(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintFakturaZbirno
            Return MyBase.Channel.EndPrintFakturaZbirno(result)
        End Function
        
        ''' <summary>
        ''' Receives the array built in PrintFakturaZbirnoAsync and reads it back by index: 0
        ''' FirmaID, 1 dsNiz, 2 OrderField. Reordering the array on one side only would give values
        ''' to the wrong parameters or make a conversion fail.
        ''' </summary>
        Private Function OnBeginPrintFakturaZbirno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim dsNiz As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim OrderField As String = CType(inValues(2),String)
            Return Me.BeginPrintFakturaZbirno(FirmaID, dsNiz, OrderField, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataSet in a one-element array. InvokeAsync hands that array on as
        ''' Results, and the completed-event args are built from it.
        ''' </summary>
        Private Function OnEndPrintFakturaZbirno(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintFakturaZbirno(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs through InvokeAsync's completion step. The check on the event's backing field skips
        ''' building event args when nobody has subscribed. The state object is the
        ''' InvokeAsyncCompletedEventArgs produced by InvokeAsync, so the cast matches what
        ''' InvokeAsync supplies.
        ''' </summary>
        Private Sub OnPrintFakturaZbirnoCompleted(ByVal state As Object)
            If (Not (Me.PrintFakturaZbirnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFakturaZbirnoCompleted(Me, New PrintFakturaZbirnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload: userState is Nothing, so handlers of PrintFakturaZbirnoCompleted
        ''' cannot tell concurrent calls of this operation apart by their state.
        ''' </summary>
        Public Overloads Sub PrintFakturaZbirnoAsync(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String)
            Me.PrintFakturaZbirnoAsync(FirmaID, dsNiz, OrderField, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns at once, and the DataSet or any error arrives later
        ''' only through the PrintFakturaZbirnoCompleted event.
        ''' </summary>
        Public Overloads Sub PrintFakturaZbirnoAsync(ByVal FirmaID As String, ByVal dsNiz As System.Data.DataSet, ByVal OrderField As String, ByVal userState As Object)
            If (Me.onBeginPrintFakturaZbirnoDelegate Is Nothing) Then
                Me.onBeginPrintFakturaZbirnoDelegate = AddressOf Me.OnBeginPrintFakturaZbirno
            End If
            If (Me.onEndPrintFakturaZbirnoDelegate Is Nothing) Then
                Me.onEndPrintFakturaZbirnoDelegate = AddressOf Me.OnEndPrintFakturaZbirno
            End If
            If (Me.onPrintFakturaZbirnoCompletedDelegate Is Nothing) Then
                Me.onPrintFakturaZbirnoCompletedDelegate = AddressOf Me.OnPrintFakturaZbirnoCompleted
            End If
            ' The array order FirmaID, dsNiz, OrderField must stay in step with the indexes read
            ' in OnBeginPrintFakturaZbirno.
            MyBase.InvokeAsync(Me.onBeginPrintFakturaZbirnoDelegate, New Object() {FirmaID, dsNiz, OrderField}, Me.onEndPrintFakturaZbirnoDelegate, Me.onPrintFakturaZbirnoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. sMessage is ByRef: its current value is sent to the service, and the
        ''' value in the reply is written back into the caller's variable once the call returns.
        ''' </summary>
        Public Function Report_KarticeRM(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRM.Report_KarticeRM
            Return MyBase.Channel.Report_KarticeRM(Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' In the Begin form, sMessage only supplies the outgoing value. The reply's message is
        ''' delivered through EndReport_KarticeRM's ByRef parameter, not back into this argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginReport_KarticeRM(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginReport_KarticeRM
            Return MyBase.Channel.BeginReport_KarticeRM(Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef sMessage comes before the IAsyncResult, following the Begin/End convention
        ''' that output parameters precede result. After this returns, sMessage holds the service's
        ''' reply value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndReport_KarticeRM(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndReport_KarticeRM
            Return MyBase.Channel.EndReport_KarticeRM(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads the eight packed values by position, 0 Firma through 7 sMessage, matching
        ''' Report_KarticeRMAsync. sMessage here is only the outgoing value; the returned one is
        ''' collected in OnEndReport_KarticeRM.
        ''' </summary>
        Private Function OnBeginReport_KarticeRM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim NizSifriPlu As String = CType(inValues(1),String)
            Dim NizSkladista As String = CType(inValues(2),String)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim WithDnevna As Boolean = CType(inValues(5),Boolean)
            Dim Jezik As String = CType(inValues(6),String)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginReport_KarticeRM(Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts at the type's default, which is Nothing for String, and is then
        ''' overwritten by EndReport_KarticeRM. The result array puts the output parameter first and
        ''' the DataSet last, {sMessage, retVal}. The completed-event args are built from that
        ''' array, so the positions must stay in this order.
        ''' </summary>
        Private Function OnEndReport_KarticeRM(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_KarticeRM(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_KarticeRMCompleted only when a handler is attached. It passes the packed
        ''' Results with the error, cancel flag and userState from the InvokeAsync completion.
        ''' </summary>
        Private Sub OnReport_KarticeRMCompleted(ByVal state As Object)
            If (Not (Me.Report_KarticeRMCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_KarticeRMCompleted(Me, New Report_KarticeRMCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the event-based form, sMessage is ByVal because the service's reply message reaches
        ''' the caller through the completed event's results, not through this argument.
        ''' </summary>
        Public Overloads Sub Report_KarticeRMAsync(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal sMessage As String)
            Me.Report_KarticeRMAsync(Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then starts the call. The eight-element array
        ''' must keep the order that OnBeginReport_KarticeRM reads by index.
        ''' </summary>
        Public Overloads Sub Report_KarticeRMAsync(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_KarticeRMDelegate Is Nothing) Then
                Me.onBeginReport_KarticeRMDelegate = AddressOf Me.OnBeginReport_KarticeRM
            End If
            If (Me.onEndReport_KarticeRMDelegate Is Nothing) Then
                Me.onEndReport_KarticeRMDelegate = AddressOf Me.OnEndReport_KarticeRM
            End If
            If (Me.onReport_KarticeRMCompletedDelegate Is Nothing) Then
                Me.onReport_KarticeRMCompletedDelegate = AddressOf Me.OnReport_KarticeRMCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginReport_KarticeRMDelegate, New Object() {Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, sMessage}, Me.onEndReport_KarticeRMDelegate, Me.onReport_KarticeRMCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of the operation: the arguments travel as one request object and
        ''' the outputs come back as one response object. This implementation just forwards the
        ''' request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Function Report_KarticeRM_Byte(ByVal request As Report_KarticeRM_ByteRequest) As Report_KarticeRM_ByteResponse Implements ICloudRM.Report_KarticeRM_Byte
            Return MyBase.Channel.Report_KarticeRM_Byte(request)
        End Function
        
        ''' <summary>
        ''' Flat convenience form that builds the request object field by field and calls the
        ''' message-contract implementation. Both isZip and sMessage are ByRef, so both are sent in
        ''' the request and then replaced by the values in the response. For example, if a caller
        ''' passes isZip = False and the response reports True, the caller's variable is True
        ''' afterwards, next to the returned bytes.
        ''' </summary>
        Public Function Report_KarticeRM_Byte(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByRef isZip As Boolean, ByRef sMessage As String) As Byte()
            Dim inValue As Report_KarticeRM_ByteRequest = New Report_KarticeRM_ByteRequest()
            inValue.Firma = Firma
            inValue.NizSifriPlu = NizSifriPlu
            inValue.NizSkladista = NizSkladista
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.WithDnevna = WithDnevna
            inValue.Jezik = Jezik
            inValue.isZip = isZip
            inValue.sMessage = sMessage
            ' The cast to ICloudRM selects the interface member that takes the request object,
            ' which forwards to the channel. The returned response holds the byte array plus the
            ' updated isZip and sMessage.
            Dim retVal As Report_KarticeRM_ByteResponse = CType(Me,ICloudRM).Report_KarticeRM_Byte(inValue)
            isZip = retVal.isZip
            sMessage = retVal.sMessage
            Return retVal.Report_KarticeRM_ByteResult
        End Function
        
        ''' <summary>
        ''' Begins the message-contract call; the response object, with its byte result and output
        ''' fields, is obtained later from EndReport_KarticeRM_Byte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Function BeginReport_KarticeRM_Byte(ByVal request As Report_KarticeRM_ByteRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginReport_KarticeRM_Byte
            Return MyBase.Channel.BeginReport_KarticeRM_Byte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload: isZip and sMessage are ByVal because they only fill the request.
        ''' Their returned values come back through the flat EndReport_KarticeRM_Byte overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginReport_KarticeRM_Byte(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal isZip As Boolean, ByVal sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As Report_KarticeRM_ByteRequest = New Report_KarticeRM_ByteRequest()
            inValue.Firma = Firma
            inValue.NizSifriPlu = NizSifriPlu
            inValue.NizSkladista = NizSkladista
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            inValue.WithDnevna = WithDnevna
            inValue.Jezik = Jezik
            inValue.isZip = isZip
            inValue.sMessage = sMessage
            Return CType(Me,ICloudRM).BeginReport_KarticeRM_Byte(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the message-contract call and returns the whole response object. If the call
        ''' faulted, the exception is rethrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndReport_KarticeRM_Byte(ByVal result As System.IAsyncResult) As Report_KarticeRM_ByteResponse Implements ICloudRM.EndReport_KarticeRM_Byte
            Return MyBase.Channel.EndReport_KarticeRM_Byte(result)
        End Function
        
        ''' <summary>
        ''' Flat End overload. It finishes the call through the interface member, copies isZip and
        ''' sMessage out of the response into the caller's variables, and returns only the byte
        ''' array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndReport_KarticeRM_Byte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef isZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As Byte()
            Dim retVal As Report_KarticeRM_ByteResponse = CType(Me,ICloudRM).EndReport_KarticeRM_Byte(result)
            isZip = retVal.isZip
            sMessage = retVal.sMessage
            Return retVal.Report_KarticeRM_ByteResult
        End Function
        
        ''' <summary>
        ''' Unpacks the nine values by position, 0 Firma through 8 sMessage, and calls the flat
        ''' Begin overload, which builds the request object. The order must match the array built in
        ''' Report_KarticeRM_ByteAsync.
        ''' </summary>
        Private Function OnBeginReport_KarticeRM_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim NizSifriPlu As String = CType(inValues(1),String)
            Dim NizSkladista As String = CType(inValues(2),String)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Dim WithDnevna As Boolean = CType(inValues(5),Boolean)
            Dim Jezik As String = CType(inValues(6),String)
            Dim isZip As Boolean = CType(inValues(7),Boolean)
            Dim sMessage As String = CType(inValues(8),String)
            Return Me.BeginReport_KarticeRM_Byte(Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, isZip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both outputs start at their type defaults, False and Nothing, and are filled by the flat
        ''' End overload. The result array is ordered {isZip, sMessage, bytes}, outputs first and
        ''' the byte array last, and the completed-event args rely on these positions.
        ''' </summary>
        Private Function OnEndReport_KarticeRM_Byte(ByVal result As System.IAsyncResult) As Object()
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndReport_KarticeRM_Byte(result, isZip, sMessage)
            Return New Object() {isZip, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_KarticeRM_ByteCompleted only when someone is subscribed, passing the
        ''' three-element Results with the error, cancel flag and userState.
        ''' </summary>
        Private Sub OnReport_KarticeRM_ByteCompleted(ByVal state As Object)
            If (Not (Me.Report_KarticeRM_ByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_KarticeRM_ByteCompleted(Me, New Report_KarticeRM_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Report_KarticeRM_ByteAsync(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal isZip As Boolean, ByVal sMessage As String)
            Me.Report_KarticeRM_ByteAsync(Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, isZip, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. isZip and sMessage are passed by value into the packed array,
        ''' and their returned values come back only in the completed event's results.
        ''' </summary>
        Public Overloads Sub Report_KarticeRM_ByteAsync(ByVal Firma As String, ByVal NizSifriPlu As String, ByVal NizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal isZip As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_KarticeRM_ByteDelegate Is Nothing) Then
                Me.onBeginReport_KarticeRM_ByteDelegate = AddressOf Me.OnBeginReport_KarticeRM_Byte
            End If
            If (Me.onEndReport_KarticeRM_ByteDelegate Is Nothing) Then
                Me.onEndReport_KarticeRM_ByteDelegate = AddressOf Me.OnEndReport_KarticeRM_Byte
            End If
            If (Me.onReport_KarticeRM_ByteCompletedDelegate Is Nothing) Then
                Me.onReport_KarticeRM_ByteCompletedDelegate = AddressOf Me.OnReport_KarticeRM_ByteCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginReport_KarticeRM_ByteDelegate, New Object() {Firma, NizSifriPlu, NizSkladista, OdDat, DoDat, WithDnevna, Jezik, isZip, sMessage}, Me.onEndReport_KarticeRM_ByteDelegate, Me.onReport_KarticeRM_ByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. Stavke is ByRef, so the Decimal sent to the service is replaced by the
        ''' reply's value, while the Integer result is returned separately.
        ''' </summary>
        Public Function KontrolaPrinta(ByVal FirmaID As String, ByVal ID As Integer, ByRef Stavke As Decimal) As Integer Implements ICloudRM.KontrolaPrinta
            Return MyBase.Channel.KontrolaPrinta(FirmaID, ID, Stavke)
        End Function
        
        ''' <summary>
        ''' Stavke here only supplies the outgoing value; the returned Decimal is delivered through
        ''' EndKontrolaPrinta's ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginKontrolaPrinta(ByVal FirmaID As String, ByVal ID As Integer, ByRef Stavke As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginKontrolaPrinta
            Return MyBase.Channel.BeginKontrolaPrinta(FirmaID, ID, Stavke, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef Stavke receives the service's returned Decimal; the function result is the
        ''' operation's Integer return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndKontrolaPrinta(ByRef Stavke As Decimal, ByVal result As System.IAsyncResult) As Integer Implements ICloudRM.EndKontrolaPrinta
            Return MyBase.Channel.EndKontrolaPrinta(Stavke, result)
        End Function
        
        ''' <summary>
        ''' Reads back 0 FirmaID, 1 ID, 2 Stavke, converting each boxed value back to its declared
        ''' type. These positions must match the array in KontrolaPrintaAsync.
        ''' </summary>
        Private Function OnBeginKontrolaPrinta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim Stavke As Decimal = CType(inValues(2),Decimal)
            Return Me.BeginKontrolaPrinta(FirmaID, ID, Stavke, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Stavke starts at 0D, the Decimal default, and is overwritten by EndKontrolaPrinta. The
        ''' result array is {Stavke, retVal}: the output Decimal first, then the Integer return,
        ''' both boxed for the event args.
        ''' </summary>
        Private Function OnEndKontrolaPrinta(ByVal result As System.IAsyncResult) As Object()
            Dim Stavke As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim retVal As Integer = Me.EndKontrolaPrinta(Stavke, result)
            Return New Object() {Stavke, retVal}
        End Function
        
        ''' <summary>
        ''' Builds KontrolaPrintaCompletedEventArgs from the packed results only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnKontrolaPrintaCompleted(ByVal state As Object)
            If (Not (Me.KontrolaPrintaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent KontrolaPrintaCompleted(Me, New KontrolaPrintaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub KontrolaPrintaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Stavke As Decimal)
            Me.KontrolaPrintaAsync(FirmaID, ID, Stavke, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. The returned Stavke and Integer result come back only through
        ''' KontrolaPrintaCompleted, in the order set by OnEndKontrolaPrinta.
        ''' </summary>
        Public Overloads Sub KontrolaPrintaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Stavke As Decimal, ByVal userState As Object)
            If (Me.onBeginKontrolaPrintaDelegate Is Nothing) Then
                Me.onBeginKontrolaPrintaDelegate = AddressOf Me.OnBeginKontrolaPrinta
            End If
            If (Me.onEndKontrolaPrintaDelegate Is Nothing) Then
                Me.onEndKontrolaPrintaDelegate = AddressOf Me.OnEndKontrolaPrinta
            End If
            If (Me.onKontrolaPrintaCompletedDelegate Is Nothing) Then
                Me.onKontrolaPrintaCompletedDelegate = AddressOf Me.OnKontrolaPrintaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKontrolaPrintaDelegate, New Object() {FirmaID, ID, Stavke}, Me.onEndKontrolaPrintaDelegate, Me.onKontrolaPrintaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with eleven inputs plus a ByRef sMessage, which is both sent and replaced
        ''' by the reply's value. Vrsta is a Short, so values outside -32768 to 32767 cannot be
        ''' passed.
        ''' </summary>
        Public Function PrintFakturaZbirna(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal sNizGrupa As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal Vrsta As Short, ByVal NizTipova As String, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRM.PrintFakturaZbirna
            Return MyBase.Channel.PrintFakturaZbirna(FirmaID, NizSkladista, sNizGrupa, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, Vrsta, NizTipova, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage only supplies the outgoing value in the Begin form; the reply's message is read
        ''' back through EndPrintFakturaZbirna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginPrintFakturaZbirna(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal sNizGrupa As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal Vrsta As Short, ByVal NizTipova As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintFakturaZbirna
            Return MyBase.Channel.BeginPrintFakturaZbirna(FirmaID, NizSkladista, sNizGrupa, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, Vrsta, NizTipova, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' After this returns, sMessage holds the service's reply message and the function result
        ''' is the returned DataSet. A faulted call throws here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndPrintFakturaZbirna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintFakturaZbirna
            Return MyBase.Channel.EndPrintFakturaZbirna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads twelve values by position, 0 FirmaID through 11 sMessage. Index 9 is unboxed as
        ''' Short, which works because PrintFakturaZbirnaAsync declares Vrsta as Short, so the array
        ''' holds a boxed Short there.
        ''' </summary>
        Private Function OnBeginPrintFakturaZbirna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizSkladista As String = CType(inValues(1),String)
            Dim sNizGrupa As String = CType(inValues(2),String)
            Dim Partner As String = CType(inValues(3),String)
            Dim OdDat As Date = CType(inValues(4),Date)
            Dim DoDat As Date = CType(inValues(5),Date)
            Dim DPO As Date = CType(inValues(6),Date)
            Dim Dok As String = CType(inValues(7),String)
            Dim KontoKupcaPrelazni As String = CType(inValues(8),String)
            Dim Vrsta As Short = CType(inValues(9),Short)
            Dim NizTipova As String = CType(inValues(10),String)
            Dim sMessage As String = CType(inValues(11),String)
            Return Me.BeginPrintFakturaZbirna(FirmaID, NizSkladista, sNizGrupa, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, Vrsta, NizTipova, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage starts as Nothing and is filled by EndPrintFakturaZbirna. The result array is
        ''' {sMessage, retVal}, output first and DataSet last, which are the positions the
        ''' completed-event args are built from.
        ''' </summary>
        Private Function OnEndPrintFakturaZbirna(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndPrintFakturaZbirna(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintFakturaZbirnaCompleted only when subscribed, wrapping the results with the
        ''' error, cancel flag and userState.
        ''' </summary>
        Private Sub OnPrintFakturaZbirnaCompleted(ByVal state As Object)
            If (Not (Me.PrintFakturaZbirnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFakturaZbirnaCompleted(Me, New PrintFakturaZbirnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub PrintFakturaZbirnaAsync(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal sNizGrupa As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal Vrsta As Short, ByVal NizTipova As String, ByVal sMessage As String)
            Me.PrintFakturaZbirnaAsync(FirmaID, NizSkladista, sNizGrupa, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, Vrsta, NizTipova, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use and starts the call. The twelve-element array
        ''' must keep the order OnBeginPrintFakturaZbirna reads by index.
        ''' </summary>
        Public Overloads Sub PrintFakturaZbirnaAsync(ByVal FirmaID As String, ByVal NizSkladista As String, ByVal sNizGrupa As String, ByVal Partner As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DPO As Date, ByVal Dok As String, ByVal KontoKupcaPrelazni As String, ByVal Vrsta As Short, ByVal NizTipova As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPrintFakturaZbirnaDelegate Is Nothing) Then
                Me.onBeginPrintFakturaZbirnaDelegate = AddressOf Me.OnBeginPrintFakturaZbirna
            End If
            If (Me.onEndPrintFakturaZbirnaDelegate Is Nothing) Then
                Me.onEndPrintFakturaZbirnaDelegate = AddressOf Me.OnEndPrintFakturaZbirna
            End If
            If (Me.onPrintFakturaZbirnaCompletedDelegate Is Nothing) Then
                Me.onPrintFakturaZbirnaCompletedDelegate = AddressOf Me.OnPrintFakturaZbirnaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrintFakturaZbirnaDelegate, New Object() {FirmaID, NizSkladista, sNizGrupa, Partner, OdDat, DoDat, DPO, Dok, KontoKupcaPrelazni, Vrsta, NizTipova, sMessage}, Me.onEndPrintFakturaZbirnaDelegate, Me.onPrintFakturaZbirnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that forwards the three values to the channel and returns the reply
        ''' DataSet. There is no ByRef output, so the DataSet is the only result.
        ''' </summary>
        Public Function PrintFaktura_Kalk(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet Implements ICloudRM.PrintFaktura_Kalk
            Return MyBase.Channel.PrintFaktura_Kalk(FirmaID, FazID, xSortirano)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking; pass the returned IAsyncResult to EndPrintFaktura_Kalk
        ''' to collect the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginPrintFaktura_Kalk(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintFaktura_Kalk
            Return MyBase.Channel.BeginPrintFaktura_Kalk(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call finishes and returns the DataSet, or rethrows the fault if the
        ''' call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndPrintFaktura_Kalk(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintFaktura_Kalk
            Return MyBase.Channel.EndPrintFaktura_Kalk(result)
        End Function
        
        ''' <summary>
        ''' Reads back 0 FirmaID, 1 FazID, 2 xSortirano, in the order PrintFaktura_KalkAsync packs
        ''' them.
        ''' </summary>
        Private Function OnBeginPrintFaktura_Kalk(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim xSortirano As String = CType(inValues(2),String)
            Return Me.BeginPrintFaktura_Kalk(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet in a one-element array that becomes the completed event's Results.
        ''' </summary>
        Private Function OnEndPrintFaktura_Kalk(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintFaktura_Kalk(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds PrintFaktura_KalkCompletedEventArgs from the InvokeAsync completion only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnPrintFaktura_KalkCompleted(ByVal state As Object)
            If (Not (Me.PrintFaktura_KalkCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFaktura_KalkCompleted(Me, New PrintFaktura_KalkCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub PrintFaktura_KalkAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String)
            Me.PrintFaktura_KalkAsync(FirmaID, FazID, xSortirano, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns immediately, and the DataSet or error arrives
        ''' through PrintFaktura_KalkCompleted.
        ''' </summary>
        Public Overloads Sub PrintFaktura_KalkAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal userState As Object)
            If (Me.onBeginPrintFaktura_KalkDelegate Is Nothing) Then
                Me.onBeginPrintFaktura_KalkDelegate = AddressOf Me.OnBeginPrintFaktura_Kalk
            End If
            If (Me.onEndPrintFaktura_KalkDelegate Is Nothing) Then
                Me.onEndPrintFaktura_KalkDelegate = AddressOf Me.OnEndPrintFaktura_Kalk
            End If
            If (Me.onPrintFaktura_KalkCompletedDelegate Is Nothing) Then
                Me.onPrintFaktura_KalkCompletedDelegate = AddressOf Me.OnPrintFaktura_KalkCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrintFaktura_KalkDelegate, New Object() {FirmaID, FazID, xSortirano}, Me.onEndPrintFaktura_KalkDelegate, Me.onPrintFaktura_KalkCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
