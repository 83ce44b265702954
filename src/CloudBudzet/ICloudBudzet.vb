' Defines the client-side WCF service contract for a remote service's Budzet operations: one grid
' query, one delete, one save, and a series of report calls. Each operation takes a single request
' object and returns a single response object of matching name from the LineWin.CloudBudzet
' namespace, so the data actually exchanged is defined in those types rather than in these
' signatures. All calls here are request-reply and synchronous, with no Begin/End forms, so each
' call blocks until the server answers or a fault is raised. The interface holds no state and
' requires no particular call order.
Namespace CloudBudzet
    
    ''' <summary>
    ''' The endpoint's contract setting in the application configuration must equal this
    ''' ConfigurationName, or the client cannot find an address and binding for this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudBudzet.ICloudBudzet")>  _
    Public Interface ICloudBudzet
        
        ''' <summary>
        ''' The request and response types are fully qualified with the LineWin root, so moving
        ''' those types to another namespace means changing every signature in this interface.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_PopulateGridResponse")>  _
        Function Budzet_PopulateGrid(ByVal request As LineWin.CloudBudzet.Budzet_PopulateGridRequest) As LineWin.CloudBudzet.Budzet_PopulateGridResponse
        
        ''' <summary>
        ''' The Action and ReplyAction strings must match the server's byte for byte; any mismatch
        ''' makes the server reject the message or the client reject the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Brisi", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_BrisiResponse")>  _
        Function Budzet_Brisi(ByVal request As LineWin.CloudBudzet.Budzet_BrisiRequest) As LineWin.CloudBudzet.Budzet_BrisiResponse
        
        ''' <summary>
        ''' Adding a field to the data being saved means changing Budzet_SnimiRequest and the server
        ''' together, since this signature only passes the request object through.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Snimi", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_SnimiResponse")>  _
        Function Budzet_Snimi(ByVal request As LineWin.CloudBudzet.Budzet_SnimiRequest) As LineWin.CloudBudzet.Budzet_SnimiResponse
        
        ''' <summary>
        ''' Each report call returns its own response type, so reading the results of one report
        ''' form cannot reuse the code that reads another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac1", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac1Response")>  _
        Function Budzet_Report_Obrazac1(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac1Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac1Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac2", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac2Response")>  _
        Function Budzet_Report_Obrazac2(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac2Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac2Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac3", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac3Response")>  _
        Function Budzet_Report_Obrazac3(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac3Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac3Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac4", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac4Response")>  _
        Function Budzet_Report_Obrazac4(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac4Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac4Response
        
        ''' <summary>
        ''' WCF dispatches by Action, not by declaration order, so it does not matter that Obrazac8
        ''' is declared before Obrazac7.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac8", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac8Response")>  _
        Function Budzet_Report_Obrazac8(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac8Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac8Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac7", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac7Response")>  _
        Function Budzet_Report_Obrazac7(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac7Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac7Response
        
        ''' <summary>
        ''' The lettered report forms use the same request/response pattern as the numbered ones,
        ''' with the letters carried over into both the type names and the Action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacBS", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacBSResponse")>  _
        Function Budzet_Report_ObrazacBS(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacBSRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacBSResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacPR", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacPRResponse")>  _
        Function Budzet_Report_ObrazacPR(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacPRRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacPRResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacNT", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacNTResponse")>  _
        Function Budzet_Report_ObrazacNT(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacNTRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacNTResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacKIF", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacKIFResponse")>  _
        Function Budzet_Report_ObrazacKIF(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacKIFResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacGIB", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacGIBResponse")>  _
        Function Budzet_Report_ObrazacGIB(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBRequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacGIBResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacA", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_ObrazacAResponse")>  _
        Function Budzet_Report_ObrazacA(ByVal request As LineWin.CloudBudzet.Budzet_Report_ObrazacARequest) As LineWin.CloudBudzet.Budzet_Report_ObrazacAResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac13", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac13Response")>  _
        Function Budzet_Report_Obrazac13(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac13Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac13Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac14", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac14Response")>  _
        Function Budzet_Report_Obrazac14(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac14Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac14Response
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac15", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac15Response")>  _
        Function Budzet_Report_Obrazac15(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac15Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac15Response
        
        ''' <summary>
        ''' Because no async forms exist, callers needing non-blocking use must run these calls on
        ''' their own background thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac16", ReplyAction:="http://tempuri.org/ICloudBudzet/Budzet_Report_Obrazac16Response")>  _
        Function Budzet_Report_Obrazac16(ByVal request As LineWin.CloudBudzet.Budzet_Report_Obrazac16Request) As LineWin.CloudBudzet.Budzet_Report_Obrazac16Response
        
    End Interface
    
End Namespace
