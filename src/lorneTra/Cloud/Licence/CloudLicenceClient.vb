' Provides a typed WCF client for the ICloudLicence contract. The usual ClientBase constructors
' choose endpoint, binding and address, and four methods pass their arguments straight to the
' channel. Firme_PopulateDG and Firme_Snimi both take a token as their first argument, forwarded
' unchanged with each call.
Option Strict On
Option Explicit On


Namespace lorneTra.Cloud.Licence
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudLicenceClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.lorneTra.Cloud.Licence.ICloudLicence)
        Implements LineWin.lorneTra.Cloud.Licence.ICloudLicence
        
        ''' <summary>
        ''' Requires exactly one ICloudLicence endpoint in configuration; otherwise use a named
        ''' overload.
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
        
        Public Function PostaviLicencu(ByVal zaFirmu As String) As String Implements LineWin.lorneTra.Cloud.Licence.ICloudLicence.PostaviLicencu
            Return MyBase.Channel.PostaviLicencu(zaFirmu)
        End Function
        
        Public Function PromjeniNazivFirme(ByVal FirmaID As String, ByVal FirmaIme As String) As Boolean Implements LineWin.lorneTra.Cloud.Licence.ICloudLicence.PromjeniNazivFirme
            Return MyBase.Channel.PromjeniNazivFirme(FirmaID, FirmaIme)
        End Function
        
        Public Function Firme_PopulateDG(ByVal token As String) As System.Data.DataSet Implements LineWin.lorneTra.Cloud.Licence.ICloudLicence.Firme_PopulateDG
            Return MyBase.Channel.Firme_PopulateDG(token)
        End Function
        
        ''' <summary>
        ''' datum is a Date serialised with its Kind, so a local, UTC or unspecified value can be
        ''' read differently by the service.
        ''' </summary>
        Public Function Firme_Snimi(ByVal token As String, ByVal firmaID As String, ByVal datum As Date, ByVal crnalista As Boolean) As String Implements LineWin.lorneTra.Cloud.Licence.ICloudLicence.Firme_Snimi
            Return MyBase.Channel.Firme_Snimi(token, firmaID, datum, crnalista)
        End Function
    End Class
End Namespace
