' Mono 6.8 reads no MessageHeader members of an XmlSerializer reply (its XmlMessagesFormatter returns no header
' objects), so RobnoResponse.retDS and the other reply headers of the XmlSerializerFormat contracts came back as
' Nothing. This endpoint behavior, named in app.config for every client endpoint, wraps the formatter Mono has
' already chosen for each XmlSerializer operation (one message written or read at a time, see ReplyHeadersFormatter)
' and, where the reply carries headers, fills those members from the reply's headers.
' The .NET Framework sets an operation's formatter only after the endpoint behaviors have run, so there the
' behavior finds no formatter and leaves the operation as it is.
Option Strict Off
Option Explicit On

Imports System.Reflection
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Configuration
Imports System.ServiceModel.Description
Imports System.ServiceModel.Dispatcher
Imports System.Xml.Serialization

Public Class ReplyHeadersBehavior
    Inherits BehaviorExtensionElement
    Implements IEndpointBehavior

    Public Overrides ReadOnly Property BehaviorType As Type
        Get
            Return GetType(ReplyHeadersBehavior)
        End Get
    End Property

    Protected Overrides Function CreateBehavior() As Object
        Return New ReplyHeadersBehavior
    End Function

    Public Sub ApplyClientBehavior(ByVal endpoint As ServiceEndpoint, ByVal clientRuntime As ClientRuntime) Implements IEndpointBehavior.ApplyClientBehavior
        For Each op As ClientOperation In clientRuntime.Operations
            Dim od As OperationDescription = endpoint.Contract.Operations.Find(op.Name)
            If od Is Nothing OrElse op.Formatter Is Nothing Then Continue For
            ' Only the XmlSerializer operations, chosen as Mono chooses them: by the attribute on the method.
            Dim m As MethodInfo = If(od.SyncMethod, od.BeginMethod)
            If m Is Nothing OrElse Not m.IsDefined(GetType(System.ServiceModel.XmlSerializerFormatAttribute), False) Then Continue For
            Dim reply As MessageDescription = Nothing
            For Each md As MessageDescription In od.Messages
                If md.Direction = MessageDirection.Output AndAlso md.MessageType IsNot Nothing AndAlso md.Headers.Count > 0 Then reply = md
            Next
            op.Formatter = New ReplyHeadersFormatter(op.Formatter, reply)
        Next
    End Sub

    Public Sub AddBindingParameters(ByVal endpoint As ServiceEndpoint, ByVal bindingParameters As BindingParameterCollection) Implements IEndpointBehavior.AddBindingParameters
    End Sub

    Public Sub ApplyDispatchBehavior(ByVal endpoint As ServiceEndpoint, ByVal endpointDispatcher As EndpointDispatcher) Implements IEndpointBehavior.ApplyDispatchBehavior
    End Sub

    Public Sub Validate(ByVal endpoint As ServiceEndpoint) Implements IEndpointBehavior.Validate
    End Sub

    Private Class ReplyHeadersFormatter
        Implements IClientMessageFormatter

        Private inner As IClientMessageFormatter
        Private reply As MessageDescription

        Public Sub New(ByVal inner As IClientMessageFormatter, ByVal reply As MessageDescription)
            Me.inner = inner
            Me.reply = reply
        End Sub

        ''' <summary>
        ''' Mono compiles an operation's XML serializer at the first message of each new client, and two threads compiling
        ''' at once crashed the runtime (SIGSEGV in TempAssembly) or got "Invalid serialization assembly" (seen in test
        ''' runs): one message is written or read at a time, and a header's serializer is made once. The lock is the
        ''' XmlSerializer type itself, which any other code of the process that makes serializers can take too.
        ''' </summary>
        Private Shared ReadOnly jedanPoJedan As Object = GetType(XmlSerializer)
        Private Shared ReadOnly zaglavlja As New Dictionary(Of String, XmlSerializer)

        Public Function SerializeRequest(ByVal messageVersion As MessageVersion, ByVal parameters() As Object) As Message Implements IClientMessageFormatter.SerializeRequest
            SyncLock jedanPoJedan
                Return inner.SerializeRequest(messageVersion, parameters)
            End SyncLock
        End Function

        Public Function DeserializeReply(ByVal message As Message, ByVal parameters() As Object) As Object Implements IClientMessageFormatter.DeserializeReply
            SyncLock jedanPoJedan
                Dim result As Object = inner.DeserializeReply(message, parameters)
                If result Is Nothing OrElse reply Is Nothing Then Return result
                ' Each header member is read as the element it was written as: its name and namespace
                ' from the contract, its content by the member's type (DataTable, DataSet, String, ...).
                For Each h As MessageHeaderDescription In reply.Headers
                    Dim fi As FieldInfo = TryCast(h.MemberInfo, FieldInfo)
                    Dim i As Integer = message.Headers.FindHeader(h.Name, h.Namespace)
                    If fi Is Nothing OrElse i < 0 Then Continue For
                    Dim kljuc As String = fi.FieldType.AssemblyQualifiedName & "|" & h.Name & "|" & h.Namespace
                    If Not zaglavlja.ContainsKey(kljuc) Then zaglavlja(kljuc) = New XmlSerializer(fi.FieldType, New XmlRootAttribute(h.Name) With {.Namespace = h.Namespace})
                    fi.SetValue(result, zaglavlja(kljuc).Deserialize(message.Headers.GetReaderAtHeader(i)))
                Next
                Return result
            End SyncLock
        End Function
    End Class

End Class
