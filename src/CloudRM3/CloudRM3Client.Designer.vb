Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.ServiceModel.Channels


Namespace CloudRM3
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRM3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM3.ICloudRM3)
        Implements LineWin.CloudRM3.ICloudRM3
        
        Private onBeginSaveStaDelegate As BeginOperationDelegate
        
        Private onEndSaveStaDelegate As EndOperationDelegate
        
        Private onSaveStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaveStaInvDelegate As BeginOperationDelegate
        
        Private onEndSaveStaInvDelegate As EndOperationDelegate
        
        Private onSaveStaInvCompletedDelegate As System.Threading.SendOrPostCallback
        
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
        
        Public Event SaveStaCompleted As EventHandler(Of SaveStaCompletedEventArgs)
        
        Public Event SaveStaInvCompleted As EventHandler(Of SaveStaInvCompletedEventArgs)
        
        Public Function SaveSta(ByVal request As LineWin.CloudRM3.RobnoSnimiStaRequest) As LineWin.CloudRM3.RobnoSnimiResponse Implements LineWin.CloudRM3.ICloudRM3.SaveSta
            Return MyBase.Channel.SaveSta(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveSta(ByVal request As LineWin.CloudRM3.RobnoSnimiStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM3.ICloudRM3.BeginSaveSta
            Return MyBase.Channel.BeginSaveSta(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveSta(ByVal result As System.IAsyncResult) As LineWin.CloudRM3.RobnoSnimiResponse Implements LineWin.CloudRM3.ICloudRM3.EndSaveSta
            Return MyBase.Channel.EndSaveSta(result)
        End Function
        
        Private Function OnBeginSaveSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRM3.RobnoSnimiStaRequest = CType(inValues(0),LineWin.CloudRM3.RobnoSnimiStaRequest)
            Return Me.BeginSaveSta(request, callback, asyncState)
        End Function
        
        Private Function OnEndSaveSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRM3.RobnoSnimiResponse = Me.EndSaveSta(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSaveStaCompleted(ByVal state As Object)
            If (Not (Me.SaveStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM3.ICloudRM3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM3.ICloudRM3).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveStaCompleted(Me, New SaveStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SaveStaAsync(ByVal request As LineWin.CloudRM3.RobnoSnimiStaRequest)
            Me.SaveStaAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub SaveStaAsync(ByVal request As LineWin.CloudRM3.RobnoSnimiStaRequest, ByVal userState As Object)
            If (Me.onBeginSaveStaDelegate Is Nothing) Then
                Me.onBeginSaveStaDelegate = AddressOf Me.OnBeginSaveSta
            End If
            If (Me.onEndSaveStaDelegate Is Nothing) Then
                Me.onEndSaveStaDelegate = AddressOf Me.OnEndSaveSta
            End If
            If (Me.onSaveStaCompletedDelegate Is Nothing) Then
                Me.onSaveStaCompletedDelegate = AddressOf Me.OnSaveStaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaveStaDelegate, New Object() {request}, Me.onEndSaveStaDelegate, Me.onSaveStaCompletedDelegate, userState)
        End Sub
        
        Public Function SaveStaInv(ByVal request As LineWin.CloudRM3.RobnoSnimiStaInventure) As LineWin.CloudRM3.RobnoSnimiResponse Implements LineWin.CloudRM3.ICloudRM3.SaveStaInv
            Return MyBase.Channel.SaveStaInv(request)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSaveStaInv(ByVal request As LineWin.CloudRM3.RobnoSnimiStaInventure, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM3.ICloudRM3.BeginSaveStaInv
            Return MyBase.Channel.BeginSaveStaInv(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSaveStaInv(ByVal result As System.IAsyncResult) As LineWin.CloudRM3.RobnoSnimiResponse Implements LineWin.CloudRM3.ICloudRM3.EndSaveStaInv
            Return MyBase.Channel.EndSaveStaInv(result)
        End Function
        
        Private Function OnBeginSaveStaInv(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRM3.RobnoSnimiStaInventure = CType(inValues(0),LineWin.CloudRM3.RobnoSnimiStaInventure)
            Return Me.BeginSaveStaInv(request, callback, asyncState)
        End Function
        
        Private Function OnEndSaveStaInv(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As LineWin.CloudRM3.RobnoSnimiResponse = Me.EndSaveStaInv(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnSaveStaInvCompleted(ByVal state As Object)
            If (Not (Me.SaveStaInvCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM3.ICloudRM3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM3.ICloudRM3).InvokeAsyncCompletedEventArgs)
                RaiseEvent SaveStaInvCompleted(Me, New SaveStaInvCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SaveStaInvAsync(ByVal request As LineWin.CloudRM3.RobnoSnimiStaInventure)
            Me.SaveStaInvAsync(request, Nothing)
        End Sub
        
        Public Overloads Sub SaveStaInvAsync(ByVal request As LineWin.CloudRM3.RobnoSnimiStaInventure, ByVal userState As Object)
            If (Me.onBeginSaveStaInvDelegate Is Nothing) Then
                Me.onBeginSaveStaInvDelegate = AddressOf Me.OnBeginSaveStaInv
            End If
            If (Me.onEndSaveStaInvDelegate Is Nothing) Then
                Me.onEndSaveStaInvDelegate = AddressOf Me.OnEndSaveStaInv
            End If
            If (Me.onSaveStaInvCompletedDelegate Is Nothing) Then
                Me.onSaveStaInvCompletedDelegate = AddressOf Me.OnSaveStaInvCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSaveStaInvDelegate, New Object() {request}, Me.onEndSaveStaInvDelegate, Me.onSaveStaInvCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
