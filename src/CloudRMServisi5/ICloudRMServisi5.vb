' Declares the WCF contract that the program uses to call a remote SOAP service for company-scoped
' data sets and export results. A caller gets a client proxy or a ChannelFactory channel that
' implements this interface. Each method call becomes a SOAP request stamped with its Action and
' serialized by XmlSerializer. The call blocks until the reply is decoded into a DataSet, a String
' or a response wrapper type. Every operation that takes plain parameters passes FirmaID first.
' The interface holds no state and imposes no order between calls, so each call stands alone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CloudRMServisi5
    
    ''' <summary>
    ''' ConfigurationName is the key an endpoint's contract attribute in the config file must match.
    ''' If the two differ, ChannelFactory and the client proxy cannot find an endpoint for this
    ''' contract. No Namespace is set, so WCF's default contract namespace applies, and that is the
    ''' same prefix every Action below starts with.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi5.ICloudRMServisi5")>  _
    Public Interface ICloudRMServisi5
        
        ''' <summary>
        ''' Operations are wrapped, so the request element is named after the method and carries
        ''' FirmaID inside it. Renaming the method therefore changes the wire message even though
        ''' the explicit Action string stays fixed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Skladista_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Skladista_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Skladista_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The DataSet travels with its own inline schema plus its rows. Table and column names
        ''' come from the server, so callers should read them by name rather than assume a fixed
        ''' shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Kupci_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Kupci_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Kupci_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The server dispatches purely on the Action header. If this string is changed on one side
        ''' only, the call fails with an action-not-supported fault instead of reaching the
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/MojaFirma_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/MojaFirma_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function MojaFirma_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ReplyAction is always the Action with "Response" appended. New operations should keep
        ''' that pairing so the reply header stays consistent with the rest of the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Users_OJ_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Users_OJ_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Users_OJ_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' With SupportFaults set, fault details are also handled by XmlSerializer. A SOAP fault
        ''' from the server reaches the caller as a FaultException thrown from this call, not as a
        ''' Nothing result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Tarife_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Tarife_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Tarife_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The call is synchronous. If the server does not answer within the binding's send
        ''' timeout, a TimeoutException is raised and no DataSet is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/NaciniPlacanja_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/NaciniPlacanja_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function NaciniPlacanja_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Large result sets can exceed the binding's MaxReceivedMessageSize, which defaults to
        ''' 65,536 bytes. When that happens the call fails with a communication exception rather
        ''' than returning a partial DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Artikli_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Artikli_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Artikli_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This operation and ArtikliGrupe_UF_Svi have identical signatures. Only their Actions
        ''' tell them apart, so which one runs depends on the method called, not on the arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/ArtikliGrupe_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/ArtikliGrupe_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ArtikliGrupe_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is a FirmaID-only call like its neighbours. Its Action is separate from
        ''' Barkodovi_UF_Elsavan, so the two are not interchangeable on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/ArtikliBarkodovi_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/ArtikliBarkodovi_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ArtikliBarkodovi_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same single-parameter shape. CijeneStanja_UF_Elsavan has the same signature under its
        ''' own Action, so swapping one method for the other sends a different request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/CijeneStanja_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/CijeneStanja_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function CijeneStanja_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' PolitikeKupaca_UF_Elsavan mirrors this signature exactly. Both return a DataSet whose
        ''' shape is fixed by the server, not by this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/PolitikeKupaca_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/PolitikeKupaca_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function PolitikeKupaca_UF(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' datumOd is sent as an xs:dateTime, so its time of day goes over the wire too. The Date's
        ''' Kind decides whether an offset, a Z or nothing is written after the time.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/IstorijaProdaje_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/IstorijaProdaje_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function IstorijaProdaje_UF(ByVal FirmaID As String, ByVal datumOd As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' The parameters match IstorijaProdaje_UF exactly, but the Action is distinct. Passing the
        ''' same FirmaID and datumOd to both sends two different requests.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/IstorijaProdaje_UF2", ReplyAction:="http://tempuri.org/ICloudRMServisi5/IstorijaProdaje_UF2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function IstorijaProdaje_UF2(ByVal FirmaID As String, ByVal datumOd As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' naDan is a single Date, not a range. Like datumOd, it is serialized with its time
        ''' portion, so a value of 2024-01-31 08:15 is not sent as a bare date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/OtvoreneStavke_UF", ReplyAction:="http://tempuri.org/ICloudRMServisi5/OtvoreneStavke_UFResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function OtvoreneStavke_UF(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' The _Svi operations mirror six of the plain FirmaID-only ones one for one: Kupci,
        ''' Artikli, Skladista, Users_OJ, Tarife and ArtikliGrupe. Each has its own Action and the
        ''' same FirmaID-only signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Kupci_UF_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Kupci_UF_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Kupci_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Artikli_UF_Svi is distinct from Artikli_UF and from Artikli_UF_Elsavan. Three Actions
        ''' share the same signature here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Artikli_UF_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Artikli_UF_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Artikli_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the _Svi counterpart of Skladista_UF. Its Action name is the only thing that
        ''' differs on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Skladista_UF_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Skladista_UF_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Skladista_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the _Svi counterpart of Users_OJ_UF. It uses the same wrapped FirmaID-only
        ''' request and a DataSet reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Users_OJ_UF_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Users_OJ_UF_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Users_OJ_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the _Svi counterpart of Tarife_UF. Faults, timeouts and size quotas behave as
        ''' for every other DataSet operation in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Tarife_UF_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Tarife_UF_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Tarife_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the last of the _Svi group and pairs with ArtikliGrupe_UF. The suffixed group
        ''' that follows starts after this method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/ArtikliGrupe_UF_Svi", ReplyAction:="http://tempuri.org/ICloudRMServisi5/ArtikliGrupe_UF_SviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ArtikliGrupe_UF_Svi(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The operations from here to PolitikeKupaca_UF_Elsavan share the _Elsavan suffix. Apart
        ''' from Faktura_UF_Elsavan, they follow the same FirmaID-only or FirmaID-plus-date shape
        ''' as the plain operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Artikli_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Artikli_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Artikli_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The name here is Barkodovi, not ArtikliBarkodovi. The Action string is spelled the same
        ''' way, so renaming either one breaks dispatch.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Barkodovi_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Barkodovi_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Barkodovi_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The name is Grupe, not ArtikliGrupe. Its Action differs from both ArtikliGrupe_UF and
        ''' ArtikliGrupe_UF_Svi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Grupe_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Grupe_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Grupe_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is a third Kupci variant beside Kupci_UF and Kupci_UF_Svi. All three take only
        ''' FirmaID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Kupci_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Kupci_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Kupci_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' FirmaID is the only input, so any narrowing of the returned rows happens on the server
        ''' side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Primaoci_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Primaoci_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Primaoci_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This follows the same FirmaID-only, DataSet-returning shape as the rest of this group.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Vozaci_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Vozaci_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Vozaci_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the suffixed twin of CijeneStanja_UF. It has the same signature and a distinct
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/CijeneStanja_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/CijeneStanja_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function CijeneStanja_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ObrJed is used exactly as it stands in both the method name and the Action. The wrapper
        ''' element name depends on that spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/ObrJed_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/ObrJed_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function ObrJed_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This operation takes and returns wrapper message types instead of plain parameters. Its
        ''' inputs and outputs live on Faktura_UF_ElsavanRequest and Faktura_UF_ElsavanResponse,
        ''' so adding a field means changing those types, not this signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Faktura_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Faktura_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Faktura_UF_Elsavan(ByVal request As Faktura_UF_ElsavanRequest) As Faktura_UF_ElsavanResponse
        
        ''' <summary>
        ''' This is the first dated operation in the suffixed group. naDan is serialized as an
        ''' xs:dateTime along with its Kind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/DnevniPromet_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/DnevniPromet_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DnevniPromet_Elsavan(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' The name reads DnevnuUlazi and the Action uses that same spelling. Correcting the
        ''' spelling on one side only would make the server reject the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/DnevnuUlazi_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/DnevnuUlazi_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DnevnuUlazi_Elsavan(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' This shares the FirmaID-plus-naDan shape with the two calls above it. Each returns its
        ''' own DataSet under its own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/DnevnoFinancijsko_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/DnevnoFinancijsko_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function DnevnoFinancijsko_Elsavan(ByVal FirmaID As String, ByVal naDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the last _Elsavan operation. Its FirmaID-only signature matches
        ''' PolitikeKupaca_UF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/PolitikeKupaca_UF_Elsavan", ReplyAction:="http://tempuri.org/ICloudRMServisi5/PolitikeKupaca_UF_ElsavanResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function PolitikeKupaca_UF_Elsavan(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SkladisteID is an xs:int, so any Int32 value can be sent. NaDan comes last here, whereas
        ''' the two-parameter operations above put their date second.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Pauk_Artikli", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Pauk_ArtikliResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Pauk_Artikli(ByVal FirmaID As String, ByVal SkladisteID As Integer, ByVal NaDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' This shares its prefix with Pauk_Artikli but takes only FirmaID, with no warehouse or
        ''' date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Pauk_Artikli_Sif", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Pauk_Artikli_SifResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Pauk_Artikli_Sif(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is a FirmaID-only Pauk operation that returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Pauk_Partneri", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Pauk_PartneriResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Pauk_Partneri(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This closes the Pauk group. Its signature is the same as Pauk_Partneri and
        ''' Pauk_Artikli_Sif.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Pauk_Normativi", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Pauk_NormativiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Pauk_Normativi(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The Export_Symerex_ operations below, except Export_Symerex_FTP, use request/response
        ''' wrapper types. Their parameters and results are reached only through those types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Customers", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_CustomersResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_Customers(ByVal request As Export_Symerex_CustomersRequest) As Export_Symerex_CustomersResponse
        
        ''' <summary>
        ''' This is a wrapper-typed operation. Its inputs and outputs change only through the
        ''' Delivery_Places request and response classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Delivery_Places", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Delivery_PlacesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_Delivery_Places(ByVal request As Export_Symerex_Delivery_PlacesRequest) As Export_Symerex_Delivery_PlacesResponse
        
        ''' <summary>
        ''' This is also wrapper-typed. Callers build a request object and read results from the
        ''' response object rather than from a DataSet return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Distributor_Warehouses", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Distributor_WarehousesResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_Distributor_Warehouses(ByVal request As Export_Symerex_Distributor_WarehousesRequest) As Export_Symerex_Distributor_WarehousesResponse
        
        ''' <summary>
        ''' As with the other Export_Symerex_ wrappers, adding a parameter means editing the request
        ''' type, and this signature stays the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Materials", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_MaterialsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_Materials(ByVal request As Export_Symerex_MaterialsRequest) As Export_Symerex_MaterialsResponse
        
        ''' <summary>
        ''' The Stock request and response types belong to this Action alone. They are not
        ''' interchangeable with the other wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Stock", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_StockResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_Stock(ByVal request As Export_Symerex_StockRequest) As Export_Symerex_StockResponse
        
        ''' <summary>
        ''' Export_Symerex_Turnover2 is a separate Action from this one, as the note before it
        ''' states.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Turnover", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_TurnoverResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_Turnover(ByVal request As Export_Symerex_TurnoverRequest) As Export_Symerex_TurnoverResponse
        
        ''' <summary>
        ''' This returns a plain String instead of a DataSet. NoviRok is sent as text, so any
        ''' formatting of it is left to the caller and the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Symerex_Uskladjivanje_Rokova", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Symerex_Uskladjivanje_RokovaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Symerex_Uskladjivanje_Rokova(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal NoviRok As String) As String
        
        ''' <summary>
        ''' sMessage is ByRef, so WCF sends its current value in the request and writes the reply's
        ''' value back into the caller's variable. A caller must pass a variable, not a literal, to
        ''' see that result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_FS", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_FSResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_FS(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This has the same five parameters as Export_BrineDor_FS. sMessage follows the same
        ''' in/out round trip alongside the returned DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERP", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_ERP(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Unlike the other Export_Symerex_ operations, this one uses plain parameters and returns
        ''' a String. NizDatoteka is passed through as a single string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_FTP", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_FTPResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_FTP(ByVal FirmaID As String, ByVal Datum As Date, ByVal NizDatoteka As String) As String
        
        ''' <summary>
        ''' There are two Boolean flags here, placed before sMessage. This is the only BrineDor
        ''' operation with more than the common five parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_Plant_Customer", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_Plant_CustomerResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_Plant_Customer(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByVal isExtended As Boolean, ByVal isAll As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the same as Plant_Customer without isExtended and isAll. Callers moving between
        ''' the two must drop or add those arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_Plant_Customer_Location", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_Plant_Customer_LocationResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_Plant_Customer_Location(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Export_Symerex_Turnover2 is a separate Action from Export_Symerex_Turnover and has its own
        ''' wrapper types. The two request types cannot be swapped for each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Turnover2", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_Symerex_Turnover2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_Symerex_Turnover2(ByVal request As Export_Symerex_Turnover2Request) As Export_Symerex_Turnover2Response
        
        ''' <summary>
        ''' CompanyCode takes the place of FEC. Otherwise this matches the BrineDor shape, including
        ''' the in/out sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_PeldaNia_Postings", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_PeldaNia_PostingsResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_PeldaNia_Postings(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal CompanyCode As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SklID is a Short, so only -32768 to 32767 can be sent. Because Option Strict is Off,
        ''' passing an Integer compiles silently, but a value such as 40000 throws OverflowException
        ''' at runtime before any request is made.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/RN_ProvjeraDostupnostiMaterijala", ReplyAction:="http://tempuri.org/ICloudRMServisi5/RN_ProvjeraDostupnostiMaterijalaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function RN_ProvjeraDostupnostiMaterijala(ByVal FirmaID As String, ByVal SklID As Short, ByVal nizIDjeva As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Its signature is identical to RN_ProvjeraDostupnostiMaterijala. The Action alone picks
        ''' which check runs, and the SklID range limit applies here as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/RN_ProvjeraMaterijalaPoDokumentu", ReplyAction:="http://tempuri.org/ICloudRMServisi5/RN_ProvjeraMaterijalaPoDokumentuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function RN_ProvjeraMaterijalaPoDokumentu(ByVal FirmaID As String, ByVal SklID As Short, ByVal nizIDjeva As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The Export_BrineDor_ERP_ operations below share one signature. Only the Action selects
        ''' which data set the server builds, and sMessage is in/out on each.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERP_Product_Data", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERP_Product_DataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_ERP_Product_Data(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is in the ERP_ group, with the same in/out sMessage and DataSet return as
        ''' Export_BrineDor_ERP_Product_Data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERP_Stock_Data", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERP_Stock_DataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_ERP_Stock_Data(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is in the same group. FEC and the OdDatuma to DoDatuma pair are passed through
        ''' unchanged with each call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERP_Sales_Order_Data", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_ERP_Sales_Order_DataResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_ERP_Sales_Order_Data(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This has the same five-parameter shape as the ERP_ group even though its name lacks that
        ''' prefix. It is the final operation in the contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_FIN_Related", ReplyAction:="http://tempuri.org/ICloudRMServisi5/Export_BrineDor_FIN_RelatedResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function Export_BrineDor_FIN_Related(ByVal FirmaID As String, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal FEC As String, ByRef sMessage As String) As System.Data.DataSet
    End Interface
    
End Namespace
