' Mono 6.8's HttpWebRequest awaits its socket writes without leaving the caller's SynchronizationContext, so now and
' then the rest of a request is posted to the calling thread. A service call made on the UI thread waits on that
' very thread, and the call hung until its SendTimeout. This endpoint behavior, named in app.config for every client
' endpoint, takes the context off the thread while a call is under way and gives it back with the reply. A call that
' fails gives no reply; Windows Forms puts its context back with the next control built on the thread (the message
' that tells of the failure, as a rule).
Option Strict Off
Option Explicit On

Imports System.ServiceModel.Channels
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Threading

Public Class NoSyncContextBehavior
    Inherits BehaviorExtensionElement
    Implements IEndpointBehavior, IClientMessageInspector

    Public Overrides ReadOnly Property BehaviorType As Type
        Get
            Return GetType(NoSyncContextBehavior)
        End Get
    End Property

    Protected Overrides Function CreateBehavior() As Object
        Return New NoSyncContextBehavior
    End Function

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        clientRuntime.MessageInspectors.Add(Me)
    End Sub

    Public Function BeforeSendRequest(ByRef request As Message, ByVal channel As System.ServiceModel.IClientChannel) As Object Implements IClientMessageInspector.BeforeSendRequest
        Dim kontekst As SynchronizationContext = SynchronizationContext.Current
        SynchronizationContext.SetSynchronizationContext(Nothing)
        Return kontekst
    End Function

    Public Sub AfterReceiveReply(ByRef reply As Message, ByVal correlationState As Object) Implements IClientMessageInspector.AfterReceiveReply
        SynchronizationContext.SetSynchronizationContext(CType(correlationState, SynchronizationContext))
    End Sub

    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

End Class
