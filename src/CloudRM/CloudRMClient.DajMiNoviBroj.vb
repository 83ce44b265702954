' Forwards each service operation to the WCF channel held by the ClientBase parent, and offers up
' to three calling styles per operation: a blocking call, a Begin/End pair, and an event-based
' Async method. The event-based path runs through ClientBase.InvokeAsync. The public Async method
' packs its arguments into an Object array, and the OnBegin helper unpacks them by position and
' starts the Begin call. The OnEnd helper finishes with End and wraps the result in an Object
' array. The OnCompleted helper then re-wraps the base class's completion args into the
' operation-specific event args and raises the event. Each operation lazily caches its three
' helper delegates in instance fields and reuses them on later calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Runs inside InvokeAsync and unpacks the six values by index, in exactly the order
        ''' DajMiNoviBrojFaktureAsync packed them: firm string at 0, three Short values at 1 to 3,
        ''' the Boolean at 4 and the prefix string at 5. If the packing order changes and this one
        ''' does not, each CType gets the wrong slot and either converts a wrong value or throws.
        ''' </summary>
        Private Function OnBeginDajMiNoviBrojFakture(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim skladiste As Short = CType(inValues(1),Short)
            Dim godinaDokumenta As Short = CType(inValues(2),Short)
            Dim vrstaDokumenta As Short = CType(inValues(3),Short)
            Dim isFU As Boolean = CType(inValues(4),Boolean)
            Dim RRPrefix As String = CType(inValues(5),String)
            ' callback and asyncState come from the base class and must be passed on unchanged;
            ' the base class uses them to learn when the call finishes and to match it to its
            ' pending operation.
            Return Me.BeginDajMiNoviBrojFakture(Firma, skladiste, godinaDokumenta, vrstaDokumenta, isFU, RRPrefix, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The base class calls this once the Begin call signals completion; End blocks until the
        ''' reply is in and rethrows any service or transport error, which the base class then
        ''' reports as the Error of the completed event.
        ''' </summary>
        Private Function OnEndDajMiNoviBrojFakture(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDajMiNoviBrojFakture(result)
            ' The single returned string sits at index 0; this one-element array is what the
            ' completed handler later receives as e.Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The base class invokes this with its own InvokeAsyncCompletedEventArgs boxed as state,
        ''' and it is delivered through the synchronization context captured when InvokeAsync was
        ''' called, e.g. a UI thread. With no handler attached, the result is dropped without
        ''' building event args.
        ''' </summary>
        Private Sub OnDajMiNoviBrojFaktureCompleted(ByVal state As Object)
            If (Not (Me.DajMiNoviBrojFaktureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across as they are; when
                ' Error is set, Results is not the string produced by OnEnd.
                RaiseEvent DajMiNoviBrojFaktureCompleted(Me, New LineWin.CloudRM.DajMiNoviBrojFaktureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that sends Nothing as userState, so handlers get Nothing back in
        ''' UserState and cannot tell overlapping calls apart by that value.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojFaktureAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal vrstaDokumenta As Short, ByVal isFU As Boolean, ByVal RRPrefix As String)
            Me.DajMiNoviBrojFaktureAsync(Firma, skladiste, godinaDokumenta, vrstaDokumenta, isFU, RRPrefix, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the three helper delegates only on the first call for this client instance and
        ''' keeps them in fields, so repeated calls do not allocate new delegates.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojFaktureAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal vrstaDokumenta As Short, ByVal isFU As Boolean, ByVal RRPrefix As String, ByVal userState As Object)
            If (Me.onBeginDajMiNoviBrojFaktureDelegate Is Nothing) Then
                Me.onBeginDajMiNoviBrojFaktureDelegate = AddressOf Me.OnBeginDajMiNoviBrojFakture
            End If
            If (Me.onEndDajMiNoviBrojFaktureDelegate Is Nothing) Then
                Me.onEndDajMiNoviBrojFaktureDelegate = AddressOf Me.OnEndDajMiNoviBrojFakture
            End If
            If (Me.onDajMiNoviBrojFaktureCompletedDelegate Is Nothing) Then
                Me.onDajMiNoviBrojFaktureCompletedDelegate = AddressOf Me.OnDajMiNoviBrojFaktureCompleted
            End If
            ' The order of this array is the contract with OnBeginDajMiNoviBrojFakture, which
            ' reads index 0 as Firma through index 5 as RRPrefix; userState is handed back
            ' unchanged in the completed event.
            MyBase.InvokeAsync(Me.onBeginDajMiNoviBrojFaktureDelegate, New Object() {Firma, skladiste, godinaDokumenta, vrstaDokumenta, isFU, RRPrefix}, Me.onEndDajMiNoviBrojFaktureDelegate, Me.onDajMiNoviBrojFaktureCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the service reply on the calling thread; service faults and
        ''' communication errors come back as exceptions thrown from the channel.
        ''' </summary>
        Public Function DajMiNoviBrojDokumenta(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short) As String Implements ICloudRM.DajMiNoviBrojDokumenta
            Return MyBase.Channel.DajMiNoviBrojDokumenta(Firma, skladiste, godinaDokumenta, VD)
        End Function
        
        ''' <summary>
        ''' Starts the same operation without blocking; the returned IAsyncResult must later be
        ''' passed to EndDajMiNoviBrojDokumenta on this same client. The attribute hides it from
        ''' default IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDajMiNoviBrojDokumenta(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginDajMiNoviBrojDokumenta
            Return MyBase.Channel.BeginDajMiNoviBrojDokumenta(Firma, skladiste, godinaDokumenta, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the call started by BeginDajMiNoviBrojDokumenta finishes and returns its
        ''' string, or rethrows the error the call ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDajMiNoviBrojDokumenta(ByVal result As System.IAsyncResult) As String Implements ICloudRM.EndDajMiNoviBrojDokumenta
            Return MyBase.Channel.EndDajMiNoviBrojDokumenta(result)
        End Function
        
        ''' <summary>
        ''' Reads four values in the order DajMiNoviBrojDokumentaAsync packs them: Firma at 0, then
        ''' skladiste, godinaDokumenta and VD as Short at 1 to 3.
        ''' </summary>
        Private Function OnBeginDajMiNoviBrojDokumenta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim skladiste As Short = CType(inValues(1),Short)
            Dim godinaDokumenta As Short = CType(inValues(2),Short)
            Dim VD As Short = CType(inValues(3),Short)
            Return Me.BeginDajMiNoviBrojDokumenta(Firma, skladiste, godinaDokumenta, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned string at index 0 so that the base class can pass it on as e.Results.
        ''' </summary>
        Private Function OnEndDajMiNoviBrojDokumenta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDajMiNoviBrojDokumenta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises DajMiNoviBrojDokumentaCompleted only when a handler is attached; state is the
        ''' base class's completion args for this call.
        ''' </summary>
        Private Sub OnDajMiNoviBrojDokumentaCompleted(ByVal state As Object)
            If (Not (Me.DajMiNoviBrojDokumentaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DajMiNoviBrojDokumentaCompleted(Me, New LineWin.CloudRM.DajMiNoviBrojDokumentaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it forwards Nothing, which comes back as UserState in the
        ''' event.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojDokumentaAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short)
            Me.DajMiNoviBrojDokumentaAsync(Firma, skladiste, godinaDokumenta, VD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Helper delegates are created once per client instance and cached; the four arguments are
        ''' packed in the index order that OnBeginDajMiNoviBrojDokumenta reads.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojDokumentaAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal userState As Object)
            If (Me.onBeginDajMiNoviBrojDokumentaDelegate Is Nothing) Then
                Me.onBeginDajMiNoviBrojDokumentaDelegate = AddressOf Me.OnBeginDajMiNoviBrojDokumenta
            End If
            If (Me.onEndDajMiNoviBrojDokumentaDelegate Is Nothing) Then
                Me.onEndDajMiNoviBrojDokumentaDelegate = AddressOf Me.OnEndDajMiNoviBrojDokumenta
            End If
            If (Me.onDajMiNoviBrojDokumentaCompletedDelegate Is Nothing) Then
                Me.onDajMiNoviBrojDokumentaCompletedDelegate = AddressOf Me.OnDajMiNoviBrojDokumentaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDajMiNoviBrojDokumentaDelegate, New Object() {Firma, skladiste, godinaDokumenta, VD}, Me.onEndDajMiNoviBrojDokumentaDelegate, Me.onDajMiNoviBrojDokumentaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same four parameter kinds as DajMiNoviBrojDokumenta, but sent to
        ''' a separate service operation that returns its own string.
        ''' </summary>
        Public Function DajMiNoviBrojIzdatnice(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short) As String Implements ICloudRM.DajMiNoviBrojIzdatnice
            Return MyBase.Channel.DajMiNoviBrojIzdatnice(Firma, skladiste, godinaDokumenta, VD)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair; keep the returned IAsyncResult and hand it to
        ''' EndDajMiNoviBrojIzdatnice.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDajMiNoviBrojIzdatnice(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginDajMiNoviBrojIzdatnice
            Return MyBase.Channel.BeginDajMiNoviBrojIzdatnice(Firma, skladiste, godinaDokumenta, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call, waiting if necessary, and returns its string or rethrows the
        ''' call's error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDajMiNoviBrojIzdatnice(ByVal result As System.IAsyncResult) As String Implements ICloudRM.EndDajMiNoviBrojIzdatnice
            Return MyBase.Channel.EndDajMiNoviBrojIzdatnice(result)
        End Function
        
        ''' <summary>
        ''' Unpacks Firma, skladiste, godinaDokumenta and VD from indexes 0 to 3, matching the array
        ''' built in DajMiNoviBrojIzdatniceAsync.
        ''' </summary>
        Private Function OnBeginDajMiNoviBrojIzdatnice(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim skladiste As Short = CType(inValues(1),Short)
            Dim godinaDokumenta As Short = CType(inValues(2),Short)
            Dim VD As Short = CType(inValues(3),Short)
            Return Me.BeginDajMiNoviBrojIzdatnice(Firma, skladiste, godinaDokumenta, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array; index 0 holds the returned string for the completed event.
        ''' </summary>
        Private Function OnEndDajMiNoviBrojIzdatnice(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDajMiNoviBrojIzdatnice(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts the base completion args into DajMiNoviBrojIzdatniceCompletedEventArgs and
        ''' raises the event, or does nothing if no handler is attached.
        ''' </summary>
        Private Sub OnDajMiNoviBrojIzdatniceCompleted(ByVal state As Object)
            If (Not (Me.DajMiNoviBrojIzdatniceCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DajMiNoviBrojIzdatniceCompleted(Me, New LineWin.CloudRM.DajMiNoviBrojIzdatniceCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojIzdatniceAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short)
            Me.DajMiNoviBrojIzdatniceAsync(Firma, skladiste, godinaDokumenta, VD, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy delegate caching as the other Async methods; InvokeAsync then drives
        ''' begin, end and completion for this operation.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojIzdatniceAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal userState As Object)
            If (Me.onBeginDajMiNoviBrojIzdatniceDelegate Is Nothing) Then
                Me.onBeginDajMiNoviBrojIzdatniceDelegate = AddressOf Me.OnBeginDajMiNoviBrojIzdatnice
            End If
            If (Me.onEndDajMiNoviBrojIzdatniceDelegate Is Nothing) Then
                Me.onEndDajMiNoviBrojIzdatniceDelegate = AddressOf Me.OnEndDajMiNoviBrojIzdatnice
            End If
            If (Me.onDajMiNoviBrojIzdatniceCompletedDelegate Is Nothing) Then
                Me.onDajMiNoviBrojIzdatniceCompletedDelegate = AddressOf Me.OnDajMiNoviBrojIzdatniceCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginDajMiNoviBrojIzdatniceDelegate, New Object() {Firma, skladiste, godinaDokumenta, VD}, Me.onEndDajMiNoviBrojIzdatniceDelegate, Me.onDajMiNoviBrojIzdatniceCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: the whole request object goes to the channel and the whole
        ''' RobnoResponse comes back, so a caller can reach every member of both.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Faktura_NP(ByVal request As LineWin.CloudRM.RobnoStavkeRequest) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.Faktura_NP
            Return MyBase.Channel.Faktura_NP(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that builds a RobnoStavkeRequest from FirmaID and ZagID, runs the
        ''' request-based call, and splits the response into the out parameter sMessage and the
        ''' returned retDS table. For example, a response with sMessage "x" and table T sets
        ''' sMessage to "x" and returns T.
        ''' </summary>
        Public Function Faktura_NP(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.Out()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' Calling through the ICloudRM interface reaches the request-taking Faktura_NP above,
            ' not this overload, so the request goes straight to the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).Faktura_NP(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Begin form taking a prepared request; pair it with either EndFaktura_NP overload, since
        ''' both finish the same channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktura_NP(ByVal request As LineWin.CloudRM.RobnoStavkeRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginFaktura_NP
            Return MyBase.Channel.BeginFaktura_NP(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the request from the two plain values the same way the blocking overload does,
        ''' then starts the request-based Begin call through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktura_NP(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoStavkeRequest = New LineWin.CloudRM.RobnoStavkeRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginFaktura_NP(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole RobnoResponse of a finished Faktura_NP call, waiting if it has not
        ''' finished yet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktura_NP(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements ICloudRM.EndFaktura_NP
            Return MyBase.Channel.EndFaktura_NP(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and unpacks the response: sMessage gets the response message and the
        ''' return value is its retDS table.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktura_NP(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndFaktura_NP(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Reads FirmaID at index 0 and ZagID at index 1, the order that Faktura_NPAsync packs them
        ''' in, and starts the call through the plain-value Begin overload.
        ''' </summary>
        Private Function OnBeginFaktura_NP(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginFaktura_NP(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The result array holds two values, message first and table second; for a response
        ''' carrying message "x" and table T, e.Results becomes {"x", T}, and the completed-event
        ''' args receive that order.
        ''' </summary>
        Private Function OnEndFaktura_NP(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing because EndFaktura_NP fills it through its ByRef out parameter.
            Dim sMessage As String = Nothing
            Dim retVal As System.Data.DataTable = Me.EndFaktura_NP(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Faktura_NPCompleted with the base class's two-element Results, or skips the event
        ''' when no handler is attached.
        ''' </summary>
        Private Sub OnFaktura_NPCompleted(ByVal state As Object)
            If (Not (Me.Faktura_NPCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Faktura_NPCompleted(Me, New LineWin.CloudRM.Faktura_NPCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub Faktura_NPAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            Me.Faktura_NPAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the three Faktura_NP helper delegates on first use and packs FirmaID and ZagID in
        ''' the order OnBeginFaktura_NP expects.
        ''' </summary>
        Public Overloads Sub Faktura_NPAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginFaktura_NPDelegate Is Nothing) Then
                Me.onBeginFaktura_NPDelegate = AddressOf Me.OnBeginFaktura_NP
            End If
            If (Me.onEndFaktura_NPDelegate Is Nothing) Then
                Me.onEndFaktura_NPDelegate = AddressOf Me.OnEndFaktura_NP
            End If
            If (Me.onFaktura_NPCompletedDelegate Is Nothing) Then
                Me.onFaktura_NPCompletedDelegate = AddressOf Me.OnFaktura_NPCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFaktura_NPDelegate, New Object() {FirmaID, ZagID}, Me.onEndFaktura_NPDelegate, Me.onFaktura_NPCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a DataSet from the service; xSortirano is passed through as
        ''' given, with no check or change here.
        ''' </summary>
        Public Function PrintFaktura(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet Implements ICloudRM.PrintFaktura
            Return MyBase.Channel.PrintFaktura(FirmaID, FazID, xSortirano)
        End Function
        
        ''' <summary>
        ''' Begin form; the IAsyncResult must go to EndPrintFaktura on the same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintFaktura(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintFaktura
            Return MyBase.Channel.BeginPrintFaktura(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the PrintFaktura call to finish and returns its DataSet, or rethrows the error
        ''' it ended with.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintFaktura(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintFaktura
            Return MyBase.Channel.EndPrintFaktura(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, FazID and xSortirano from indexes 0, 1 and 2, in the order
        ''' PrintFakturaAsync packs them.
        ''' </summary>
        Private Function OnBeginPrintFaktura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim xSortirano As String = CType(inValues(2),String)
            Return Me.BeginPrintFaktura(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet as the single element of the result array.
        ''' </summary>
        Private Function OnEndPrintFaktura(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintFaktura(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Re-wraps the completion state into PrintFakturaCompletedEventArgs, raising the event
        ''' only when a handler is attached.
        ''' </summary>
        Private Sub OnPrintFakturaCompleted(ByVal state As Object)
            If (Not (Me.PrintFakturaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFakturaCompleted(Me, New LineWin.CloudRM.PrintFakturaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PrintFakturaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String)
            Me.PrintFakturaAsync(FirmaID, FazID, xSortirano, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the helper delegates, then starts the call with the three
        ''' arguments in the index order that OnBeginPrintFaktura reads.
        ''' </summary>
        Public Overloads Sub PrintFakturaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal userState As Object)
            If (Me.onBeginPrintFakturaDelegate Is Nothing) Then
                Me.onBeginPrintFakturaDelegate = AddressOf Me.OnBeginPrintFaktura
            End If
            If (Me.onEndPrintFakturaDelegate Is Nothing) Then
                Me.onEndPrintFakturaDelegate = AddressOf Me.OnEndPrintFaktura
            End If
            If (Me.onPrintFakturaCompletedDelegate Is Nothing) Then
                Me.onPrintFakturaCompletedDelegate = AddressOf Me.OnPrintFakturaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrintFakturaDelegate, New Object() {FirmaID, FazID, xSortirano}, Me.onEndPrintFakturaDelegate, Me.onPrintFakturaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call keyed by FirmaID and RMZID; xSort is sent unchanged and the service's
        ''' DataSet is returned.
        ''' </summary>
        Public Function PrintNalogSkladistuIzNarudzbe(ByVal FirmaID As String, ByVal RMZID As Integer, ByVal xSort As String) As System.Data.DataSet Implements ICloudRM.PrintNalogSkladistuIzNarudzbe
            Return MyBase.Channel.PrintNalogSkladistuIzNarudzbe(FirmaID, RMZID, xSort)
        End Function
        
        ''' <summary>
        ''' Begin form of PrintNalogSkladistuIzNarudzbe; finish it with
        ''' EndPrintNalogSkladistuIzNarudzbe.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintNalogSkladistuIzNarudzbe(ByVal FirmaID As String, ByVal RMZID As Integer, ByVal xSort As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintNalogSkladistuIzNarudzbe
            Return MyBase.Channel.BeginPrintNalogSkladistuIzNarudzbe(FirmaID, RMZID, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet once the matching Begin call completes, or rethrows its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintNalogSkladistuIzNarudzbe(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintNalogSkladistuIzNarudzbe
            Return MyBase.Channel.EndPrintNalogSkladistuIzNarudzbe(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID, 1 is RMZID and 2 is xSort, in the order
        ''' PrintNalogSkladistuIzNarudzbeAsync packs them.
        ''' </summary>
        Private Function OnBeginPrintNalogSkladistuIzNarudzbe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZID As Integer = CType(inValues(1),Integer)
            Dim xSort As String = CType(inValues(2),String)
            Return Me.BeginPrintNalogSkladistuIzNarudzbe(FirmaID, RMZID, xSort, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A single-element result array holding the DataSet.
        ''' </summary>
        Private Function OnEndPrintNalogSkladistuIzNarudzbe(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintNalogSkladistuIzNarudzbe(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the completed event with copied Results, Error, Cancelled and UserState, or does
        ''' nothing if no handler is attached.
        ''' </summary>
        Private Sub OnPrintNalogSkladistuIzNarudzbeCompleted(ByVal state As Object)
            If (Not (Me.PrintNalogSkladistuIzNarudzbeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintNalogSkladistuIzNarudzbeCompleted(Me, New LineWin.CloudRM.PrintNalogSkladistuIzNarudzbeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PrintNalogSkladistuIzNarudzbeAsync(ByVal FirmaID As String, ByVal RMZID As Integer, ByVal xSort As String)
            Me.PrintNalogSkladistuIzNarudzbeAsync(FirmaID, RMZID, xSort, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates once per instance and packs FirmaID, RMZID and xSort for
        ''' OnBeginPrintNalogSkladistuIzNarudzbe.
        ''' </summary>
        Public Overloads Sub PrintNalogSkladistuIzNarudzbeAsync(ByVal FirmaID As String, ByVal RMZID As Integer, ByVal xSort As String, ByVal userState As Object)
            If (Me.onBeginPrintNalogSkladistuIzNarudzbeDelegate Is Nothing) Then
                Me.onBeginPrintNalogSkladistuIzNarudzbeDelegate = AddressOf Me.OnBeginPrintNalogSkladistuIzNarudzbe
            End If
            If (Me.onEndPrintNalogSkladistuIzNarudzbeDelegate Is Nothing) Then
                Me.onEndPrintNalogSkladistuIzNarudzbeDelegate = AddressOf Me.OnEndPrintNalogSkladistuIzNarudzbe
            End If
            If (Me.onPrintNalogSkladistuIzNarudzbeCompletedDelegate Is Nothing) Then
                Me.onPrintNalogSkladistuIzNarudzbeCompletedDelegate = AddressOf Me.OnPrintNalogSkladistuIzNarudzbeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrintNalogSkladistuIzNarudzbeDelegate, New Object() {FirmaID, RMZID, xSort}, Me.onEndPrintNalogSkladistuIzNarudzbeDelegate, Me.onPrintNalogSkladistuIzNarudzbeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same parameter shape as PrintFaktura but a separate service
        ''' operation; it returns that operation's DataSet.
        ''' </summary>
        Public Function PrintNarudzba(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet Implements ICloudRM.PrintNarudzba
            Return MyBase.Channel.PrintNarudzba(FirmaID, FazID, xSortirano)
        End Function
        
        ''' <summary>
        ''' Begin form; pair it with EndPrintNarudzba.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintNarudzba(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintNarudzba
            Return MyBase.Channel.BeginPrintNarudzba(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for and returns the DataSet of the PrintNarudzba call, or rethrows its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintNarudzba(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintNarudzba
            Return MyBase.Channel.EndPrintNarudzba(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, FazID and xSortirano from indexes 0 to 2, matching PrintNarudzbaAsync.
        ''' </summary>
        Private Function OnBeginPrintNarudzba(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim xSortirano As String = CType(inValues(2),String)
            Return Me.BeginPrintNarudzba(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet at index 0 for e.Results.
        ''' </summary>
        Private Function OnEndPrintNarudzba(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintNarudzba(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds PrintNarudzbaCompletedEventArgs from the base completion state only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnPrintNarudzbaCompleted(ByVal state As Object)
            If (Not (Me.PrintNarudzbaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintNarudzbaCompleted(Me, New LineWin.CloudRM.PrintNarudzbaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PrintNarudzbaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String)
            Me.PrintNarudzbaAsync(FirmaID, FazID, xSortirano, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate caching, then InvokeAsync with the arguments in the order that
        ''' OnBeginPrintNarudzba unpacks.
        ''' </summary>
        Public Overloads Sub PrintNarudzbaAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal userState As Object)
            If (Me.onBeginPrintNarudzbaDelegate Is Nothing) Then
                Me.onBeginPrintNarudzbaDelegate = AddressOf Me.OnBeginPrintNarudzba
            End If
            If (Me.onEndPrintNarudzbaDelegate Is Nothing) Then
                Me.onEndPrintNarudzbaDelegate = AddressOf Me.OnEndPrintNarudzba
            End If
            If (Me.onPrintNarudzbaCompletedDelegate Is Nothing) Then
                Me.onPrintNarudzbaCompletedDelegate = AddressOf Me.OnPrintNarudzbaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrintNarudzbaDelegate, New Object() {FirmaID, FazID, xSortirano}, Me.onEndPrintNarudzbaDelegate, Me.onPrintNarudzbaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same parameter shape as PrintFaktura but sent to the separate
        ''' PrintFaktura_FU service operation; it returns its DataSet.
        ''' </summary>
        Public Function PrintFaktura_FU(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String) As System.Data.DataSet Implements ICloudRM.PrintFaktura_FU
            Return MyBase.Channel.PrintFaktura_FU(FirmaID, FazID, xSortirano)
        End Function
        
        ''' <summary>
        ''' Begin form; finish it with EndPrintFaktura_FU on this client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintFaktura_FU(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRM.BeginPrintFaktura_FU
            Return MyBase.Channel.BeginPrintFaktura_FU(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the finished PrintFaktura_FU call, or rethrows its error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintFaktura_FU(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRM.EndPrintFaktura_FU
            Return MyBase.Channel.EndPrintFaktura_FU(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, FazID and xSortirano by index in the order PrintFaktura_FUAsync packs
        ''' them.
        ''' </summary>
        Private Function OnBeginPrintFaktura_FU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim xSortirano As String = CType(inValues(2),String)
            Return Me.BeginPrintFaktura_FU(FirmaID, FazID, xSortirano, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is the only element of the result array.
        ''' </summary>
        Private Function OnEndPrintFaktura_FU(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintFaktura_FU(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintFaktura_FUCompleted only if a handler is attached, copying the base
        ''' completion values across.
        ''' </summary>
        Private Sub OnPrintFaktura_FUCompleted(ByVal state As Object)
            If (Not (Me.PrintFaktura_FUCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintFaktura_FUCompleted(Me, New LineWin.CloudRM.PrintFaktura_FUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState Nothing.
        ''' </summary>
        Public Overloads Sub PrintFaktura_FUAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String)
            Me.PrintFaktura_FUAsync(FirmaID, FazID, xSortirano, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three PrintFaktura_FU helper delegates once per instance, then starts the
        ''' call through InvokeAsync with the arguments packed for OnBeginPrintFaktura_FU.
        ''' </summary>
        Public Overloads Sub PrintFaktura_FUAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal xSortirano As String, ByVal userState As Object)
            If (Me.onBeginPrintFaktura_FUDelegate Is Nothing) Then
                Me.onBeginPrintFaktura_FUDelegate = AddressOf Me.OnBeginPrintFaktura_FU
            End If
            If (Me.onEndPrintFaktura_FUDelegate Is Nothing) Then
                Me.onEndPrintFaktura_FUDelegate = AddressOf Me.OnEndPrintFaktura_FU
            End If
            If (Me.onPrintFaktura_FUCompletedDelegate Is Nothing) Then
                Me.onPrintFaktura_FUCompletedDelegate = AddressOf Me.OnPrintFaktura_FUCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrintFaktura_FUDelegate, New Object() {FirmaID, FazID, xSortirano}, Me.onEndPrintFaktura_FUDelegate, Me.onPrintFaktura_FUCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
