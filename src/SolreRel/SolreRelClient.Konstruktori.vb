' Constructors for the ISolreRel service client, each passing its arguments unchanged to the
' matching ClientBase constructor; the endpoint comes from a named configuration entry, optionally
' with another address, or from a binding and address given in code.
Option Strict On
Option Explicit On

Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Takes the ISolreRel endpoint from the application configuration file, which must hold
        ''' exactly one such endpoint or construction throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects one endpoint entry in the configuration file, whose binding and address
        ''' are used as configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The given address replaces the configured one, while the binding still comes from the
        ''' named entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
    End Class
    
End Namespace
