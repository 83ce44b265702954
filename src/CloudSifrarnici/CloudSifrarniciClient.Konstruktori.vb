' Constructors for a WCF client proxy of the ICloudSifrarnici contract; each one passes its
' arguments to ClientBase, which builds the channel from a named endpoint in the application
' configuration or from an explicit binding and address.
Namespace CloudSifrarnici

    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' The address given here replaces the one in the named endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
    End Class
End Namespace
