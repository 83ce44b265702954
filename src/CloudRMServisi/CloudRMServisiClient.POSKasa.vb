' Exposes the point-of-sale operations of the ICloudRMServisi contract on a ClientBase proxy, in
' three calling styles per operation: blocking calls, Begin/End pairs, and event-based ...Async
' methods. Every style ends in MyBase.Channel through the contract-typed overloads, which take a
' request object (ServisiRequest, POSKasaRequest or ServisiPosNarudzbe) and return a response
' object. The flattened overloads build that request from loose parameters and unpack sOdgovor/XDT
' or odgovor/SMessgae from the response, always calling through a cast to the interface. Each
' ...Async method hands ClientBase.InvokeAsync three cached delegates, which run in a fixed order.
' OnBegin unpacks the argument array and starts the call, OnEnd finishes it and packs the outputs
' into an object array, and the Completed handler raises the matching event with those outputs.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Xml.Serialization


Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Contract-level End for POS_LoadKasu. The IAsyncResult must be the one the matching Begin
        ''' returned, and the raw ServisiResponseDT is passed back unchanged. EditorBrowsable
        ''' Advanced hides this overload from IntelliSense by default, so callers normally see only
        ''' the flattened forms.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_LoadKasu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_LoadKasu
            Return MyBase.Channel.EndPOS_LoadKasu(result)
        End Function
        
        ''' <summary>
        ''' Convenience End used by the event-based path. It calls the contract End through the
        ''' interface cast, so a fault from the channel is thrown here before sOdgovor is assigned,
        ''' leaving the caller's variable as it was. On success it splits the response into the
        ''' sOdgovor message and the XDT table.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_LoadKasu(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPOS_LoadKasu(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. Positions 0 to 3 must match the array built in
        ''' POS_LoadKasuAsync (firm ID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena). Swapping two
        ''' entries compiles without error and sends values to the wrong fields. With Option Strict
        ''' Off, CType on an Object converts at run time: a boxed Short 3 in slot 1 becomes
        ''' Skladiste = 3, and a value that cannot convert throws InvalidCastException here.
        ''' </summary>
        Private Function OnBeginPOS_LoadKasu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Kasa_ili_Stol As Short = CType(inValues(2),Short)
            Dim BF_ili_Smjena As Integer = CType(inValues(3),Integer)
            Return Me.BeginPOS_LoadKasu(firmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. sOdgovor starts at the default for String (Nothing) so it
        ''' holds a value before the ByRef call. The result array is ordered {sOdgovor, table}, with
        ''' the output parameter first and the return value second. This array reaches
        ''' POS_LoadKasuCompletedEventArgs as e.Results, so anything reading it relies on index 0
        ''' being the message and index 1 the DataTable.
        ''' </summary>
        Private Function OnEndPOS_LoadKasu(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPOS_LoadKasu(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Runs with the completion arguments that InvokeAsync passes as state. When no handler is
        ''' attached to POS_LoadKasuCompleted, the results and any error are dropped. Otherwise the
        ''' results, error, cancel flag and userState are copied into the typed event arguments.
        ''' </summary>
        Private Sub OnPOS_LoadKasuCompleted(ByVal state As Object)
            If (Not (Me.POS_LoadKasuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_LoadKasuCompleted(Me, New POS_LoadKasuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no userState, so a handler cannot use e.UserState to tell several
        ''' concurrent POS_LoadKasu calls apart.
        ''' </summary>
        Public Overloads Sub POS_LoadKasuAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer)
            Me.POS_LoadKasuAsync(FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The three delegates are created on first use and cached in fields, so later calls on the
        ''' same client reuse the same instances. The method returns at once. An exception thrown in
        ''' the End step does not propagate from here; it reaches the caller only as e.Error on
        ''' POS_LoadKasuCompleted.
        ''' </summary>
        Public Overloads Sub POS_LoadKasuAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_LoadKasuDelegate Is Nothing) Then
                Me.onBeginPOS_LoadKasuDelegate = AddressOf Me.OnBeginPOS_LoadKasu
            End If
            If (Me.onEndPOS_LoadKasuDelegate Is Nothing) Then
                Me.onEndPOS_LoadKasuDelegate = AddressOf Me.OnEndPOS_LoadKasu
            End If
            If (Me.onPOS_LoadKasuCompletedDelegate Is Nothing) Then
                Me.onPOS_LoadKasuCompletedDelegate = AddressOf Me.OnPOS_LoadKasuCompleted
            End If
            ' The Short and Integer arguments are boxed into the Object array in this order, and
            ' OnBeginPOS_LoadKasu reads them back by position 0 to 3.
            MyBase.InvokeAsync(Me.onBeginPOS_LoadKasuDelegate, New Object() {FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena}, Me.onEndPOS_LoadKasuDelegate, Me.onPOS_LoadKasuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract-level blocking save. It passes the ServisiRequest straight to the channel and
        ''' waits until the ServisiResponse arrives or the channel throws.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function POS_SnimiKasu(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_SnimiKasu
            Return MyBase.Channel.POS_SnimiKasu(request)
        End Function
        
        ''' <summary>
        ''' Blocking save of a table. It wraps FirmaID and xDT in a ServisiRequest and calls the
        ''' contract method through the interface cast, so the request still goes through the
        ''' channel. It returns the response message, and odgovor receives the integer result code.
        ''' If the call faults, odgovor keeps whatever value the caller passed in.
        ''' </summary>
        Public Function POS_SnimiKasu(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_SnimiKasu(inValue)
            odgovor = retVal.odgovor
            ' The message comes from the response property as it is spelled, SMessgae; renaming it
            ' here alone would not compile.
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Contract Begin for the save. It starts the call on the channel and returns immediately.
        ''' EndPOS_SnimiKasu must later receive this same IAsyncResult, either in the callback or
        ''' from the caller, to obtain the response or the fault.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_SnimiKasu(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_SnimiKasu
            Return MyBase.Channel.BeginPOS_SnimiKasu(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the request the same way as the blocking POS_SnimiKasu, but hands it to the
        ''' contract Begin instead of waiting. OnBeginPOS_SnimiKasu relies on this overload for the
        ''' event-based path.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_SnimiKasu(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_SnimiKasu(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Contract End for the save. It returns the full ServisiResponse, holding both odgovor and
        ''' SMessgae, for callers that want the object rather than the split values.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_SnimiKasu(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_SnimiKasu
            Return MyBase.Channel.EndPOS_SnimiKasu(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the ServisiResponse like the blocking overload: odgovor gets the integer code
        ''' and the message string is the return value. A fault from the channel is thrown before
        ''' odgovor is written.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_SnimiKasu(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPOS_SnimiKasu(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Slot 0 is FirmaID and slot 1 the table, matching the array built in POS_SnimiKasuAsync.
        ''' A Nothing in slot 1 casts to a Nothing DataTable and is passed on as such rather than
        ''' failing here.
        ''' </summary>
        Private Function OnBeginPOS_SnimiKasu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginPOS_SnimiKasu(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' odgovor starts at 0, the Integer default, and is overwritten by the End call. The array
        ''' holds the code first and the message second, so a reply with odgovor 1 yields {1,
        ''' message}. The results for this operation therefore have an Integer at index 0, unlike
        ''' the table-returning operations, which have a String there.
        ''' </summary>
        Private Function OnEndPOS_SnimiKasu(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndPOS_SnimiKasu(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' The state cast is to the completion arguments that ClientBase supplies to the delegate
        ''' given to InvokeAsync. A POS_SnimiKasuCompletedEventArgs is built only when a handler is
        ''' subscribed.
        ''' </summary>
        Private Sub OnPOS_SnimiKasuCompleted(ByVal state As Object)
            If (Not (Me.POS_SnimiKasuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_SnimiKasuCompleted(Me, New POS_SnimiKasuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the save with userState Nothing through the overload below.
        ''' </summary>
        Public Overloads Sub POS_SnimiKasuAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.POS_SnimiKasuAsync(FirmaID, xDT, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching as the other ...Async methods. The integer code and
        ''' message become available only through POS_SnimiKasuCompleted, because this method
        ''' returns before the reply arrives.
        ''' </summary>
        Public Overloads Sub POS_SnimiKasuAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginPOS_SnimiKasuDelegate Is Nothing) Then
                Me.onBeginPOS_SnimiKasuDelegate = AddressOf Me.OnBeginPOS_SnimiKasu
            End If
            If (Me.onEndPOS_SnimiKasuDelegate Is Nothing) Then
                Me.onEndPOS_SnimiKasuDelegate = AddressOf Me.OnEndPOS_SnimiKasu
            End If
            If (Me.onPOS_SnimiKasuCompletedDelegate Is Nothing) Then
                Me.onPOS_SnimiKasuCompletedDelegate = AddressOf Me.OnPOS_SnimiKasuCompleted
            End If
            ' The two-element array {FirmaID, xDT} defines the positions that OnBeginPOS_SnimiKasu
            ' reads back.
            MyBase.InvokeAsync(Me.onBeginPOS_SnimiKasuDelegate, New Object() {FirmaID, xDT}, Me.onEndPOS_SnimiKasuDelegate, Me.onPOS_SnimiKasuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract call that takes the four-field POSKasaRequest and returns a ServisiResponseDT,
        ''' forwarded unchanged to the channel.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function POS_ReklamiraniPrekoBF(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_ReklamiraniPrekoBF
            Return MyBase.Channel.POS_ReklamiraniPrekoBF(request)
        End Function
        
        ''' <summary>
        ''' Blocking form. It fills all four POSKasaRequest fields, calls through the interface, and
        ''' returns XDT while sOdgovor receives the text message. Both come straight from the
        ''' response, so a reply whose XDT is Nothing returns Nothing here.
        ''' </summary>
        Public Function POS_ReklamiraniPrekoBF(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_ReklamiraniPrekoBF(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Contract Begin. The callback and asyncState are passed to the channel untouched and come
        ''' back on the IAsyncResult.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_ReklamiraniPrekoBF(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_ReklamiraniPrekoBF
            Return MyBase.Channel.BeginPOS_ReklamiraniPrekoBF(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same POSKasaRequest as the blocking overload. POS_LoadKasu,
        ''' POS_ReklamiraniPrekoBF, POS_LoadStolova and POS_GridNarudzbiZaSto all take these four
        ''' values in the same order in their flattened overloads.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_ReklamiraniPrekoBF(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_ReklamiraniPrekoBF(inValue, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_ReklamiraniPrekoBF(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_ReklamiraniPrekoBF
            Return MyBase.Channel.EndPOS_ReklamiraniPrekoBF(result)
        End Function
        
        ''' <summary>
        ''' Same split as the blocking overload: the message goes to sOdgovor and the table is
        ''' returned. Each IAsyncResult should be ended once.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_ReklamiraniPrekoBF(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPOS_ReklamiraniPrekoBF(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Unpacks positions 0 to 3 in the order POS_ReklamiraniPrekoBFAsync packed them. For
        ''' example, {firm, 2, 5, 140} gives Skladiste 2, Kasa_ili_Stol 5 and BF_ili_Smjena 140.
        ''' </summary>
        Private Function OnBeginPOS_ReklamiraniPrekoBF(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Kasa_ili_Stol As Short = CType(inValues(2),Short)
            Dim BF_ili_Smjena As Integer = CType(inValues(3),Integer)
            Return Me.BeginPOS_ReklamiraniPrekoBF(firmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sOdgovor, table}, with index 0 the message and index 1 the DataTable. This is
        ''' the same layout as the other table-returning operations in this class.
        ''' </summary>
        Private Function OnEndPOS_ReklamiraniPrekoBF(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPOS_ReklamiraniPrekoBF(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises POS_ReklamiraniPrekoBFCompleted only if a handler is attached. The results array
        ''' from OnEndPOS_ReklamiraniPrekoBF travels inside e.Results.
        ''' </summary>
        Private Sub OnPOS_ReklamiraniPrekoBFCompleted(ByVal state As Object)
            If (Not (Me.POS_ReklamiraniPrekoBFCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_ReklamiraniPrekoBFCompleted(Me, New POS_ReklamiraniPrekoBFCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no userState.
        ''' </summary>
        Public Overloads Sub POS_ReklamiraniPrekoBFAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer)
            Me.POS_ReklamiraniPrekoBFAsync(FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then queues the call. The table and message
        ''' arrive only through POS_ReklamiraniPrekoBFCompleted.
        ''' </summary>
        Public Overloads Sub POS_ReklamiraniPrekoBFAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_ReklamiraniPrekoBFDelegate Is Nothing) Then
                Me.onBeginPOS_ReklamiraniPrekoBFDelegate = AddressOf Me.OnBeginPOS_ReklamiraniPrekoBF
            End If
            If (Me.onEndPOS_ReklamiraniPrekoBFDelegate Is Nothing) Then
                Me.onEndPOS_ReklamiraniPrekoBFDelegate = AddressOf Me.OnEndPOS_ReklamiraniPrekoBF
            End If
            If (Me.onPOS_ReklamiraniPrekoBFCompletedDelegate Is Nothing) Then
                Me.onPOS_ReklamiraniPrekoBFCompletedDelegate = AddressOf Me.OnPOS_ReklamiraniPrekoBFCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPOS_ReklamiraniPrekoBFDelegate, New Object() {FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena}, Me.onEndPOS_ReklamiraniPrekoBFDelegate, Me.onPOS_ReklamiraniPrekoBFCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract call for POS_LoadStolova. Its request and response types are the same as for
        ''' POS_ReklamiraniPrekoBF, and only the contract method differs.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function POS_LoadStolova(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_LoadStolova
            Return MyBase.Channel.POS_LoadStolova(request)
        End Function
        
        ''' <summary>
        ''' Blocking form of POS_LoadStolova. The request is packed exactly as in the other
        ''' POSKasaRequest operations, and XDT and sOdgovor are returned unchanged from the
        ''' response.
        ''' </summary>
        Public Function POS_LoadStolova(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_LoadStolova(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_LoadStolova(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_LoadStolova
            Return MyBase.Channel.BeginPOS_LoadStolova(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the four values into a fresh POSKasaRequest for each call, so concurrent calls
        ''' never share a request object.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_LoadStolova(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_LoadStolova(inValue, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_LoadStolova(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_LoadStolova
            Return MyBase.Channel.EndPOS_LoadStolova(result)
        End Function
        
        ''' <summary>
        ''' Completes the call and splits the ServisiResponseDT. If the service faulted, the
        ''' exception is thrown here instead of returning a table.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_LoadStolova(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPOS_LoadStolova(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Reads the four boxed arguments in the order POS_LoadStolovaAsync packed them and starts
        ''' the call through the flattened Begin.
        ''' </summary>
        Private Function OnBeginPOS_LoadStolova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Kasa_ili_Stol As Short = CType(inValues(2),Short)
            Dim BF_ili_Smjena As Integer = CType(inValues(3),Integer)
            Return Me.BeginPOS_LoadStolova(firmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Initialises sOdgovor to Nothing, ends the call, and returns {sOdgovor, table} for the
        ''' completed event.
        ''' </summary>
        Private Function OnEndPOS_LoadStolova(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPOS_LoadStolova(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises POS_LoadStolovaCompleted with the results, error, cancel flag and userState.
        ''' Nothing is raised if no handler is attached.
        ''' </summary>
        Private Sub OnPOS_LoadStolovaCompleted(ByVal state As Object)
            If (Not (Me.POS_LoadStolovaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_LoadStolovaCompleted(Me, New POS_LoadStolovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with userState Nothing.
        ''' </summary>
        Public Overloads Sub POS_LoadStolovaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer)
            Me.POS_LoadStolovaAsync(FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching and argument order as the other POSKasaRequest
        ''' operations. The outcome is reported only through POS_LoadStolovaCompleted.
        ''' </summary>
        Public Overloads Sub POS_LoadStolovaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_LoadStolovaDelegate Is Nothing) Then
                Me.onBeginPOS_LoadStolovaDelegate = AddressOf Me.OnBeginPOS_LoadStolova
            End If
            If (Me.onEndPOS_LoadStolovaDelegate Is Nothing) Then
                Me.onEndPOS_LoadStolovaDelegate = AddressOf Me.OnEndPOS_LoadStolova
            End If
            If (Me.onPOS_LoadStolovaCompletedDelegate Is Nothing) Then
                Me.onPOS_LoadStolovaCompletedDelegate = AddressOf Me.OnPOS_LoadStolovaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPOS_LoadStolovaDelegate, New Object() {FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena}, Me.onEndPOS_LoadStolovaDelegate, Me.onPOS_LoadStolovaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract call for POS_GridNarudzbiZaSto, forwarded unchanged to the channel.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function POS_GridNarudzbiZaSto(ByVal request As LineWin.CloudRMServisi.POSKasaRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_GridNarudzbiZaSto
            Return MyBase.Channel.POS_GridNarudzbiZaSto(request)
        End Function
        
        ''' <summary>
        ''' Blocking form. It builds the POSKasaRequest, calls through the interface, and returns
        ''' the XDT table with the message in sOdgovor.
        ''' </summary>
        Public Function POS_GridNarudzbiZaSto(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_GridNarudzbiZaSto(inValue)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_GridNarudzbiZaSto(ByVal request As LineWin.CloudRMServisi.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_GridNarudzbiZaSto
            Return MyBase.Channel.BeginPOS_GridNarudzbiZaSto(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin, used by OnBeginPOS_GridNarudzbiZaSto. The request is built here rather
        ''' than in the Async method, so the argument array holds only the loose values.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_GridNarudzbiZaSto(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.POSKasaRequest = New LineWin.CloudRMServisi.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Kasa_ili_Stol = Kasa_ili_Stol
            inValue.BF_ili_Smjena = BF_ili_Smjena
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_GridNarudzbiZaSto(inValue, callback, asyncState)
        End Function
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_GridNarudzbiZaSto(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_GridNarudzbiZaSto
            Return MyBase.Channel.EndPOS_GridNarudzbiZaSto(result)
        End Function
        
        ''' <summary>
        ''' Splits the ServisiResponseDT. A fault raised during End leaves sOdgovor untouched.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function EndPOS_GridNarudzbiZaSto(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndPOS_GridNarudzbiZaSto(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Positions 0 to 3 must stay in step with the array in POS_GridNarudzbiZaStoAsync.
        ''' </summary>
        Private Function OnBeginPOS_GridNarudzbiZaSto(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Kasa_ili_Stol As Short = CType(inValues(2),Short)
            Dim BF_ili_Smjena As Integer = CType(inValues(3),Integer)
            Return Me.BeginPOS_GridNarudzbiZaSto(firmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sOdgovor, table}, the same results layout as POS_LoadKasu,
        ''' POS_ReklamiraniPrekoBF and POS_LoadStolova.
        ''' </summary>
        Private Function OnEndPOS_GridNarudzbiZaSto(ByVal result As System.IAsyncResult) As Object()
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPOS_GridNarudzbiZaSto(result, sOdgovor)
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Converts the completion arguments into POS_GridNarudzbiZaStoCompletedEventArgs, but only
        ''' when the event has subscribers.
        ''' </summary>
        Private Sub OnPOS_GridNarudzbiZaStoCompleted(ByVal state As Object)
            If (Not (Me.POS_GridNarudzbiZaStoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_GridNarudzbiZaStoCompleted(Me, New POS_GridNarudzbiZaStoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub POS_GridNarudzbiZaStoAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer)
            Me.POS_GridNarudzbiZaStoAsync(FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then queues the call through InvokeAsync. Errors from
        ''' the End step reach handlers as e.Error.
        ''' </summary>
        Public Overloads Sub POS_GridNarudzbiZaStoAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Kasa_ili_Stol As Short, ByVal BF_ili_Smjena As Integer, ByVal userState As Object)
            If (Me.onBeginPOS_GridNarudzbiZaStoDelegate Is Nothing) Then
                Me.onBeginPOS_GridNarudzbiZaStoDelegate = AddressOf Me.OnBeginPOS_GridNarudzbiZaSto
            End If
            If (Me.onEndPOS_GridNarudzbiZaStoDelegate Is Nothing) Then
                Me.onEndPOS_GridNarudzbiZaStoDelegate = AddressOf Me.OnEndPOS_GridNarudzbiZaSto
            End If
            If (Me.onPOS_GridNarudzbiZaStoCompletedDelegate Is Nothing) Then
                Me.onPOS_GridNarudzbiZaStoCompletedDelegate = AddressOf Me.OnPOS_GridNarudzbiZaStoCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPOS_GridNarudzbiZaStoDelegate, New Object() {FirmaID, Skladiste, Kasa_ili_Stol, BF_ili_Smjena}, Me.onEndPOS_GridNarudzbiZaStoDelegate, Me.onPOS_GridNarudzbiZaStoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Contract call with no response data. Returning normally is the only sign of success, and
        ''' a service fault surfaces as an exception.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Sub POS_OznaciNaruzbeKaoZatvorene(ByVal request As LineWin.CloudRMServisi.ServisiPosNarudzbe) Implements LineWin.CloudRMServisi.ICloudRMServisi.POS_OznaciNaruzbeKaoZatvorene
            MyBase.Channel.POS_OznaciNaruzbeKaoZatvorene(request)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, the table and the NarudzbeSuZaglavlja flag into a ServisiPosNarudzbe and
        ''' sends it through the interface. The flag travels alongside the table as given.
        ''' </summary>
        Public Sub POS_OznaciNaruzbeKaoZatvorene(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal NarudzbeSuZaglavlja As Boolean)
            Dim inValue As LineWin.CloudRMServisi.ServisiPosNarudzbe = New LineWin.CloudRMServisi.ServisiPosNarudzbe()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            inValue.NarudzbeSuZaglavlja = NarudzbeSuZaglavlja
            CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).POS_OznaciNaruzbeKaoZatvorene(inValue)
        End Sub
        
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_OznaciNaruzbeKaoZatvorene(ByVal request As LineWin.CloudRMServisi.ServisiPosNarudzbe, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPOS_OznaciNaruzbeKaoZatvorene
            Return MyBase.Channel.BeginPOS_OznaciNaruzbeKaoZatvorene(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flattened Begin. It builds the same ServisiPosNarudzbe as the blocking overload and
        ''' starts the call without waiting.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_OznaciNaruzbeKaoZatvorene(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal NarudzbeSuZaglavlja As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiPosNarudzbe = New LineWin.CloudRMServisi.ServisiPosNarudzbe()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            inValue.NarudzbeSuZaglavlja = NarudzbeSuZaglavlja
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPOS_OznaciNaruzbeKaoZatvorene(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call without returning anything. Calling it still matters, because it is where
        ''' a fault from the service is thrown.
        ''' </summary>
        <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>  _
        Public Sub EndPOS_OznaciNaruzbeKaoZatvorene(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_OznaciNaruzbeKaoZatvorene
            MyBase.Channel.EndPOS_OznaciNaruzbeKaoZatvorene(result)
        End Sub
        
        ''' <summary>
        ''' Slot 2 holds the Boolean flag. CType from a boxed Boolean is a plain unbox, while other
        ''' types are converted; a boxed Integer 0, for example, becomes False.
        ''' </summary>
        Private Function OnBeginPOS_OznaciNaruzbeKaoZatvorene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Dim NarudzbeSuZaglavlja As Boolean = CType(inValues(2),Boolean)
            Return Me.BeginPOS_OznaciNaruzbeKaoZatvorene(FirmaID, xDT, NarudzbeSuZaglavlja, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no return value, End is called only to complete the call and surface any fault.
        ''' Nothing is returned as the results array, which is why the completed handler builds a
        ''' plain AsyncCompletedEventArgs without results.
        ''' </summary>
        Private Function OnEndPOS_OznaciNaruzbeKaoZatvorene(ByVal result As System.IAsyncResult) As Object()
            Me.EndPOS_OznaciNaruzbeKaoZatvorene(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises the event with only the error, cancel flag and userState. A handler detects
        ''' success by e.Error being Nothing.
        ''' </summary>
        Private Sub OnPOS_OznaciNaruzbeKaoZatvoreneCompleted(ByVal state As Object)
            If (Not (Me.POS_OznaciNaruzbeKaoZatvoreneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent POS_OznaciNaruzbeKaoZatvoreneCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with userState Nothing through the overload that takes a userState, so
        ''' concurrent calls cannot be told apart by state.
        ''' </summary>
        Public Overloads Sub POS_OznaciNaruzbeKaoZatvoreneAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal NarudzbeSuZaglavlja As Boolean)
            Me.POS_OznaciNaruzbeKaoZatvoreneAsync(FirmaID, xDT, NarudzbeSuZaglavlja, CType(Nothing,Object))
        End Sub
        
    End Class
    
End Namespace
