' Declares the client-side WCF contract for a remote service that stores and reads back templates
' for a firm. Unlike the neighbouring contracts, it offers only blocking calls, with no Begin/End
' pairs.
Option Strict On
Option Explicit On


Namespace CloudTemplates
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudTemplates.ICloudTemplates")>  _
    Public Interface ICloudTemplates
        
        ''' <summary>
        ''' The template body travels as a raw byte array inside the request message, so its whole
        ''' size counts against the binding's message size limits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudTemplates/SnimiTemplate", ReplyAction:="http://tempuri.org/ICloudTemplates/SnimiTemplateResponse")>  _
        Function SnimiTemplate(ByVal FirmaID As String, ByVal iID As Integer, ByVal tip As Short, ByVal Naslov As String, ByVal tijelo() As Byte) As Integer
        
        ''' <summary>
        ''' Reading uses wrapped request and response types rather than loose parameters, and both
        ''' read operations take the same TemplateReq type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudTemplates/UcitajTemplate", ReplyAction:="http://tempuri.org/ICloudTemplates/UcitajTemplateResponse")>  _
        Function UcitajTemplate(ByVal request As LineWin.CloudTemplates.TemplateReq) As LineWin.CloudTemplates.TemplateResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudTemplates/DajTemplateJedneVrste", ReplyAction:="http://tempuri.org/ICloudTemplates/DajTemplateJedneVrsteResponse")>  _
        Function DajTemplateJedneVrste(ByVal request As LineWin.CloudTemplates.TemplateReq) As LineWin.CloudTemplates.SpisakTemplatea
        
    End Interface
    
End Namespace
