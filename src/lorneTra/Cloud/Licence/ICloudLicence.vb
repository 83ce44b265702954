' Declares the WCF client contract for a remote service with four request-reply operations, none
' with ByRef or one-way members. Two of them take a token String first, so each of those calls
' carries the token itself as a parameter.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.ServiceModel

Namespace lorneTra.Cloud.Licence
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="lorneTra.Cloud.Licence.ICloudLicence")>  _
    Public Interface ICloudLicence
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudLicence/PostaviLicencu", ReplyAction:="http://tempuri.org/ICloudLicence/PostaviLicencuResponse")>  _
        Function PostaviLicencu(ByVal zaFirmu As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudLicence/PromjeniNazivFirme", ReplyAction:="http://tempuri.org/ICloudLicence/PromjeniNazivFirmeResponse")>  _
        Function PromjeniNazivFirme(ByVal FirmaID As String, ByVal FirmaIme As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudLicence/Firme_PopulateDG", ReplyAction:="http://tempuri.org/ICloudLicence/Firme_PopulateDGResponse")>  _
        Function Firme_PopulateDG(ByVal token As String) As System.Data.DataSet
        
        ''' <summary>
        ''' datum travels as an xs:dateTime together with its Date Kind. The same clock time can
        ''' arrive shifted when the two sides run in different time zones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudLicence/Firme_Snimi", ReplyAction:="http://tempuri.org/ICloudLicence/Firme_SnimiResponse")>  _
        Function Firme_Snimi(ByVal token As String, ByVal firmaID As String, ByVal datum As Date, ByVal crnalista As Boolean) As String
    End Interface
End Namespace
