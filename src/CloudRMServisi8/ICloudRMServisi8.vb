' Declares the client-side WCF contract for one remote service. Each function becomes a SOAP
' request whose Action header is the function's OperationContract Action, and the reply is matched
' by its ReplyAction. Every operation here carries XmlSerializerFormat, so arguments and results
' are written with XmlSerializer instead of the default data-contract serializer, and faults the
' service declares are read the same way. Callers use the interface through a proxy or channel
' built for it; the file holds no state and sets no call order. Most operations send a FirmaID
' string and get back a DataSet whose tables and columns this contract does not describe.
Option Strict On
Option Explicit On

Namespace CloudRMServisi8
    
    ''' <summary>
    ''' An endpoint's contract setting in the client configuration must equal this ConfigurationName
    ''' string. Renaming the interface while keeping this value leaves existing configuration
    ''' working, but editing the value breaks it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi8.ICloudRMServisi8")>  _
    Public Interface ICloudRMServisi8
        
        ''' <summary>
        ''' Sends one request object and gets one response object instead of loose parameters, so
        ''' the fields on the wire are whatever FactReq and FactResp define, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/FactProdaja_UF_Welvilio", ReplyAction:="http://tempuri.org/ICloudRMServisi8/FactProdaja_UF_WelvilioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FactProdaja_UF_Welvilio(ByVal request As FactReq) As FactResp
        
        ''' <summary>
        ''' In a wrapped SOAP body the parameter names become element names in the given order, so
        ''' renaming brojDana here, or swapping it with FirmaID, changes the XML the service
        ''' receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/KontrolaRekorda_UF_Welvilio", ReplyAction:="http://tempuri.org/ICloudRMServisi8/KontrolaRekorda_UF_WelvilioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KontrolaRekorda_UF_Welvilio(ByVal FirmaID As String, ByVal brojDana As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/StanjaPoRokovima_UF_Welvilio", ReplyAction:="http://tempuri.org/ICloudRMServisi8/StanjaPoRokovima_UF_WelvilioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StanjaPoRokovima_UF_Welvilio(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Uses its own request and response pair rather than FactReq and FactResp, so changing the
        ''' Fact types leaves this operation untouched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/DimArtikli_UF_Welvilio", ReplyAction:="http://tempuri.org/ICloudRMServisi8/DimArtikli_UF_WelvilioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DimArtikli_UF_Welvilio(ByVal request As DimArtikli_UF_WelvilioRequest) As DimArtikli_UF_WelvilioResponse
        
        ''' <summary>
        ''' FactProdaja_UF_Welvilio uses the same FactReq and FactResp types, so a change to either
        ''' type affects both exports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/FactGK_UF_Welvilio", ReplyAction:="http://tempuri.org/ICloudRMServisi8/FactGK_UF_WelvilioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FactGK_UF_Welvilio(ByVal request As FactReq) As FactResp
        
        ''' <summary>
        ''' Has exactly the same parameters and result type as KontrolaRekorda_UF_Welvilio. Only the
        ''' Action string separates them, so calling the wrong one still compiles but is dispatched
        ''' to the other service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/KontrolaRekordaGK_UF_Welvilio", ReplyAction:="http://tempuri.org/ICloudRMServisi8/KontrolaRekordaGK_UF_WelvilioResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KontrolaRekordaGK_UF_Welvilio(ByVal FirmaID As String, ByVal brojDana As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Products_FZO, Supplier_FZO and Customer_FZO differ only in their Action; FirmaID is the
        ''' only value each request carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/Products_FZO", ReplyAction:="http://tempuri.org/ICloudRMServisi8/Products_FZOResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Products_FZO(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/Supplier_FZO", ReplyAction:="http://tempuri.org/ICloudRMServisi8/Supplier_FZOResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Supplier_FZO(ByVal FirmaID As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/Customer_FZO", ReplyAction:="http://tempuri.org/ICloudRMServisi8/Customer_FZOResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Customer_FZO(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' datumOd and datumDo are sent as two separate XML date-time elements. Nothing here checks
        ''' that datumOd comes first, so an inverted range reaches the service exactly as given.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/ContractFile_FZO", ReplyAction:="http://tempuri.org/ICloudRMServisi8/ContractFile_FZOResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ContractFile_FZO(ByVal FirmaID As String, ByVal datumOd As Date, ByVal datumDo As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/PurchaseFile_FZO", ReplyAction:="http://tempuri.org/ICloudRMServisi8/PurchaseFile_FZOResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PurchaseFile_FZO(ByVal FirmaID As String, ByVal datumOd As Date, ByVal datumDo As Date) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/ListaAMIUredjaja", ReplyAction:="http://tempuri.org/ICloudRMServisi8/ListaAMIUredjajaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListaAMIUredjaja(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' A False result carries no reason with it. A fault raised by the service instead surfaces
        ''' as an exception from the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/BrisiAMIUredjaj", ReplyAction:="http://tempuri.org/ICloudRMServisi8/BrisiAMIUredjajResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function BrisiAMIUredjaj(ByVal FirmaID As String, ByVal uredjajID As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/SnimiAMIUredjaj", ReplyAction:="http://tempuri.org/ICloudRMServisi8/SnimiAMIUredjajResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SnimiAMIUredjaj(ByVal FirmaID As String, ByVal uredjajID As String, ByVal Naziv As String, ByVal Korisnik As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/ListaSvihRuta", ReplyAction:="http://tempuri.org/ICloudRMServisi8/ListaSvihRutaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ListaSvihRuta(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' sMsg is ByRef, which WCF treats as in-out: the caller's value is sent, then overwritten
        ''' with the reply's value next to the Integer result. DS is a whole DataSet serialized into
        ''' the request body, so its row count directly sets the message size. iTip is a Byte, so
        ''' only 0 to 255 can be passed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/Ruta_Snimi", ReplyAction:="http://tempuri.org/ICloudRMServisi8/Ruta_SnimiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Ruta_Snimi(ByVal FirmaID As String, ByRef sMsg As String, ByVal RutaID As Integer, ByVal Dan As Short, ByVal Sedmica As Short, ByVal KomercijalistaID As String, ByVal DS As System.Data.DataSet, ByVal iTip As Byte) As Integer
        
        ''' <summary>
        ''' Returns a String, unlike the Boolean returned by BrisiAMIUredjaj, so callers of the two
        ''' cannot share result handling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi8/Ruta_Brisi", ReplyAction:="http://tempuri.org/ICloudRMServisi8/Ruta_BrisiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Ruta_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
    End Interface
    
End Namespace
