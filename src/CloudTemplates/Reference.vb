' Defines a WCF client for the templates contract and the message type for one of its replies.
' CloudTemplatesClient forwards SnimiTemplate directly. For UcitajTemplate and
' DajTemplateJedneVrste it offers two overloads each: one that takes and returns message-contract
' objects, and a flat one. The flat overload builds a TemplateReq from FirmaID and iID, calls the
' message form through the interface, and splits the response into a return value and an out
' parameter.
Option Strict On
Option Explicit On


Namespace CloudTemplates
    
    ''' <summary>
    ''' A wrapped message contract: the body element is named SpisakTemplatea, DT travels as a SOAP
    ''' header, and sOdgovor is the only body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="SpisakTemplatea", WrapperNamespace:="http://tempuri.org/", IsWrapped:=true)>  _
    Public Class SpisakTemplatea
        
        ''' <summary>
        ''' As a header member, the DataTable is serialized outside the body wrapper, next to the
        ''' envelope's other headers.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://tempuri.org/")>  _
        Public DT As System.Data.DataTable
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org/", Order:=0)>  _
        Public sOdgovor As String
        
        ''' <summary>
        ''' Leaves DT and sOdgovor as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal DT As System.Data.DataTable, ByVal sOdgovor As String)
            MyBase.New
            Me.DT = DT
            Me.sOdgovor = sOdgovor
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudTemplatesClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudTemplates.ICloudTemplates)
        Implements LineWin.CloudTemplates.ICloudTemplates
        
        '''<remarks/>
        Public Sub New()
            ' Takes the endpoint for ICloudTemplates from the application's configuration.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The named configuration endpoint supplies the binding, and remoteAddress replaces
            ' its address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Binding and address both come from code, so no configuration entry is read.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Function SnimiTemplate(ByVal FirmaID As String, ByVal iID As Integer, ByVal tip As Short, ByVal Naslov As String, ByVal tijelo() As Byte) As Integer Implements LineWin.CloudTemplates.ICloudTemplates.SnimiTemplate
            ' Sends tijelo as given and returns the Integer from the service's reply.
            Return MyBase.Channel.SnimiTemplate(FirmaID, iID, tip, Naslov, tijelo)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function UcitajTemplate(ByVal request As LineWin.CloudTemplates.TemplateReq) As LineWin.CloudTemplates.TemplateResponse Implements LineWin.CloudTemplates.ICloudTemplates.UcitajTemplate
            Return MyBase.Channel.UcitajTemplate(request)
        End Function
        
        '''<remarks/>
        Public Function UcitajTemplate(ByVal FirmaID As String, ByVal iID As Integer, <System.Runtime.InteropServices.Out()> ByRef Naslov As String) As Byte()
            Dim inValue As LineWin.CloudTemplates.TemplateReq = New LineWin.CloudTemplates.TemplateReq()
            inValue.FirmaID = FirmaID
            inValue.iID = iID
            ' The cast to ICloudTemplates reaches the message-contract UcitajTemplate above, not
            ' this overload, and that one calls the channel.
            Dim retVal As LineWin.CloudTemplates.TemplateResponse = CType(Me,LineWin.CloudTemplates.ICloudTemplates).UcitajTemplate(inValue)
            ' The out parameter takes Naslov from the response, and the return value is its
            ' Bajtovi. A response of Nothing would throw here.
            Naslov = retVal.Naslov
            Return retVal.Bajtovi
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function DajTemplateJedneVrste(ByVal request As LineWin.CloudTemplates.TemplateReq) As LineWin.CloudTemplates.SpisakTemplatea Implements LineWin.CloudTemplates.ICloudTemplates.DajTemplateJedneVrste
            Return MyBase.Channel.DajTemplateJedneVrste(request)
        End Function
        
        '''<remarks/>
        Public Function DajTemplateJedneVrste(ByVal FirmaID As String, ByVal iID As Integer, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudTemplates.TemplateReq = New LineWin.CloudTemplates.TemplateReq()
            inValue.FirmaID = FirmaID
            inValue.iID = iID
            ' Goes through the interface to the request/response overload, which returns a
            ' SpisakTemplatea.
            Dim retVal As LineWin.CloudTemplates.SpisakTemplatea = CType(Me,LineWin.CloudTemplates.ICloudTemplates).DajTemplateJedneVrste(inValue)
            ' sOdgovor comes from the message body and the returned DataTable from the header
            ' member DT.
            sOdgovor = retVal.sOdgovor
            Return retVal.DT
        End Function
    End Class
End Namespace
