' Client proxy for the ICloudRMPOSRazmjena service contract, offering its two operations,
' RazmjenaPOSLokalniSQL and UcitajPOSRacun, in three calling styles each. The synchronous and
' Begin/End methods forward straight to the ClientBase channel. Each ...Async method passes
' ClientBase.InvokeAsync a private begin delegate, an object array of inputs, a private end
' delegate and a completion callback. The end delegate packs the outputs into an object array. The
' completion callback wraps that array into the matching Completed event args. The delegate fields
' belong to the instance and are created lazily on the first asynchronous call.
Option Strict On
Option Explicit On

Imports System

Namespace CloudRMPOSRazmjena
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CloudRMPOSRazmjenaClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena)
        Implements LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena
        
        ''' <summary>
        ''' Cached delegates for the event-based path. They stay Nothing until the first
        ''' RazmjenaPOSLokalniSQLAsync call fills them, and every later call on this instance reuses
        ''' the same objects.
        ''' </summary>
        Private onBeginRazmjenaPOSLokalniSQLDelegate As BeginOperationDelegate
        
        Private onEndRazmjenaPOSLokalniSQLDelegate As EndOperationDelegate
        
        Private onRazmjenaPOSLokalniSQLCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy caching as the fields above, filled by the first UcitajPOSRacunAsync call.
        ''' </summary>
        Private onBeginUcitajPOSRacunDelegate As BeginOperationDelegate
        
        Private onEndUcitajPOSRacunDelegate As EndOperationDelegate
        
        Private onUcitajPOSRacunCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each constructor only forwards to ClientBase. endpointConfigurationName selects a client
        ''' endpoint from configuration, remoteAddress replaces that endpoint's address, and the
        ''' binding overload needs no configuration at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Event RazmjenaPOSLokalniSQLCompleted As System.EventHandler(Of RazmjenaPOSLokalniSQLCompletedEventArgs)
        
        Public Event UcitajPOSRacunCompleted As System.EventHandler(Of UcitajPOSRacunCompletedEventArgs)
        
        ''' <summary>
        ''' Blocking call. Because iRazmjenjeno is ByRef, the value returned by the service is
        ''' written back into the caller's variable, alongside the returned string.
        ''' </summary>
        Public Function RazmjenaPOSLokalniSQL(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer) As String Implements LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena.RazmjenaPOSLokalniSQL
            Return MyBase.Channel.RazmjenaPOSLokalniSQL(FirmaID, XDS, iRazmjenjeno)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRazmjenaPOSLokalniSQL(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByRef iRazmjenjeno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena.BeginRazmjenaPOSLokalniSQL
            ' The iRazmjenjeno passed here is only an input. The value coming back is delivered by
            ' EndRazmjenaPOSLokalniSQL.
            Return MyBase.Channel.BeginRazmjenaPOSLokalniSQL(FirmaID, XDS, iRazmjenjeno, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRazmjenaPOSLokalniSQL(ByRef iRazmjenjeno As Integer, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena.EndRazmjenaPOSLokalniSQL
            Return MyBase.Channel.EndRazmjenaPOSLokalniSQL(iRazmjenjeno, result)
        End Function
        
        ''' <summary>
        ''' Unpacks inValues by position in the order the Async overload builds the array: 0
        ''' FirmaID, 1 XDS, 2 iRazmjenjeno. Reordering either side without the other would hand the
        ''' wrong values to the service.
        ''' </summary>
        Private Function OnBeginRazmjenaPOSLokalniSQL(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim XDS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim iRazmjenjeno As Integer = CType(inValues(2),Integer)
            Return Me.BeginRazmjenaPOSLokalniSQL(FirmaID, XDS, iRazmjenjeno, callback, asyncState)
        End Function
        
        Private Function OnEndRazmjenaPOSLokalniSQL(ByVal result As System.IAsyncResult) As Object()
            ' Starts at Integer's default of 0 because a ByRef argument needs an initialized
            ' variable. EndRazmjenaPOSLokalniSQL overwrites it with the service's value.
            Dim iRazmjenjeno As Integer = Me.GetDefaultValueForInitialization(Of Integer)
            Dim retVal As String = Me.EndRazmjenaPOSLokalniSQL(iRazmjenjeno, result)
            ' This array becomes the Results of the completed event args. Index 0 holds the
            ' returned iRazmjenjeno and index 1 the returned string, so these positions decide
            ' where a handler finds each value.
            Return New Object() {iRazmjenjeno, retVal}
        End Function
        
        Private Sub OnRazmjenaPOSLokalniSQLCompleted(ByVal state As Object)
            ' RazmjenaPOSLokalniSQLCompletedEvent is the hidden backing field Visual Basic creates
            ' for the event. When no handler is attached it is Nothing, and the results, including
            ' any error, are dropped without notice.
            If (Not (Me.RazmjenaPOSLokalniSQLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena).InvokeAsyncCompletedEventArgs)
                RaiseEvent RazmjenaPOSLokalniSQLCompleted(Me, New RazmjenaPOSLokalniSQLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here iRazmjenjeno is ByVal, so the caller's variable is never updated. The returned
        ''' value reaches the caller only through the Results of the RazmjenaPOSLokalniSQLCompleted
        ''' event.
        ''' </summary>
        Public Overloads Sub RazmjenaPOSLokalniSQLAsync(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByVal iRazmjenjeno As Integer)
            Me.RazmjenaPOSLokalniSQLAsync(FirmaID, XDS, iRazmjenjeno, Nothing)
        End Sub
        
        Public Overloads Sub RazmjenaPOSLokalniSQLAsync(ByVal FirmaID As String, ByVal XDS As System.Data.DataSet, ByVal iRazmjenjeno As Integer, ByVal userState As Object)
            If (Me.onBeginRazmjenaPOSLokalniSQLDelegate Is Nothing) Then
                Me.onBeginRazmjenaPOSLokalniSQLDelegate = AddressOf Me.OnBeginRazmjenaPOSLokalniSQL
            End If
            If (Me.onEndRazmjenaPOSLokalniSQLDelegate Is Nothing) Then
                Me.onEndRazmjenaPOSLokalniSQLDelegate = AddressOf Me.OnEndRazmjenaPOSLokalniSQL
            End If
            If (Me.onRazmjenaPOSLokalniSQLCompletedDelegate Is Nothing) Then
                Me.onRazmjenaPOSLokalniSQLCompletedDelegate = AddressOf Me.OnRazmjenaPOSLokalniSQLCompleted
            End If
            ' InvokeAsync calls the begin delegate with the input array and runs the end delegate
            ' when the call finishes. It then posts the completion callback to the synchronization
            ' context captured when the call started, for example a UI thread. userState comes
            ' back as UserState so handlers can tell overlapping calls apart.
            MyBase.InvokeAsync(Me.onBeginRazmjenaPOSLokalniSQLDelegate, New Object() {FirmaID, XDS, iRazmjenjeno}, Me.onEndRazmjenaPOSLokalniSQLDelegate, Me.onRazmjenaPOSLokalniSQLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the DataSet for the given FirmaID and RMZ_ID. It has no ByRef
        ''' outputs.
        ''' </summary>
        Public Function UcitajPOSRacun(ByVal FirmaID As String, ByVal RMZ_ID As Integer) As System.Data.DataSet Implements LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena.UcitajPOSRacun
            Return MyBase.Channel.UcitajPOSRacun(FirmaID, RMZ_ID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUcitajPOSRacun(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena.BeginUcitajPOSRacun
            Return MyBase.Channel.BeginUcitajPOSRacun(FirmaID, RMZ_ID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUcitajPOSRacun(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena.EndUcitajPOSRacun
            Return MyBase.Channel.EndUcitajPOSRacun(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 and 1 must match the two-element array built in UcitajPOSRacunAsync.
        ''' </summary>
        Private Function OnBeginUcitajPOSRacun(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginUcitajPOSRacun(FirmaID, RMZ_ID, callback, asyncState)
        End Function
        
        Private Function OnEndUcitajPOSRacun(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUcitajPOSRacun(result)
            ' A one-element Results array, since this operation has only a return value and no
            ' outputs.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnUcitajPOSRacunCompleted(ByVal state As Object)
            ' Same check as for the other event: without a subscriber, the DataSet or any error is
            ' discarded.
            If (Not (Me.UcitajPOSRacunCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMPOSRazmjena.ICloudRMPOSRazmjena).InvokeAsyncCompletedEventArgs)
                RaiseEvent UcitajPOSRacunCompleted(Me, New UcitajPOSRacunCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub UcitajPOSRacunAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer)
            Me.UcitajPOSRacunAsync(FirmaID, RMZ_ID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors RazmjenaPOSLokalniSQLAsync. The shorter overload passes Nothing as userState.
        ''' Completion goes to UcitajPOSRacunCompleted on the captured synchronization context.
        ''' </summary>
        Public Overloads Sub UcitajPOSRacunAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal userState As Object)
            If (Me.onBeginUcitajPOSRacunDelegate Is Nothing) Then
                Me.onBeginUcitajPOSRacunDelegate = AddressOf Me.OnBeginUcitajPOSRacun
            End If
            If (Me.onEndUcitajPOSRacunDelegate Is Nothing) Then
                Me.onEndUcitajPOSRacunDelegate = AddressOf Me.OnEndUcitajPOSRacun
            End If
            If (Me.onUcitajPOSRacunCompletedDelegate Is Nothing) Then
                Me.onUcitajPOSRacunCompletedDelegate = AddressOf Me.OnUcitajPOSRacunCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginUcitajPOSRacunDelegate, New Object() {FirmaID, RMZ_ID}, Me.onEndUcitajPOSRacunDelegate, Me.onUcitajPOSRacunCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
