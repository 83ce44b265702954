' Declares the service contract the client uses to reach a remote WCF service. A generated proxy
' or a ChannelFactory implements this interface, turns each method call into one SOAP request
' tagged with its Action, and turns the reply back into the declared return type. Data goes out as
' firm ids, scalar filters and whole DataSets, and comes back as a status String, a DataSet or a
' response object, with any ByRef arguments overwritten from the reply. The interface holds no
' state and makes no call depend on another, so a run of calls is a series of separate round
' trips, not one unit of work. Option Strict On means every narrowing conversion into these
' parameter types, such as Integer to Short, has to be written explicitly.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici2
    
    ''' <summary>
    ''' This contract was generated from the service's metadata, so hand edits are lost when the
    ''' service reference is updated. ConfigurationName must match the contract attribute of a
    ''' client endpoint in the application config, or the proxy cannot find its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudSifrarnici2.ICloudSifrarnici2")>  _
    Public Interface ICloudSifrarnici2
        
        ''' <summary>
        ''' Every operation here carries XmlSerializerFormat, so its parameters, DataSets and fault
        ''' details go through XmlSerializer rather than DataContractSerializer. The server
        ''' dispatches on the Action URI, so that text must match the service's exactly. These calls
        ''' are synchronous: they block the calling thread until the reply arrives or the binding
        ''' times out, which freezes a form if the call is made on the UI thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/PromjenaSifre_Stalna", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/PromjenaSifre_StalnaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PromjenaSifre_Stalna(ByVal Firma As String, ByVal NovaSifra As String, ByVal StaraSifra As String, ByVal UpdatePostojeceg As Short, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' The firm id is the only input, and there is no ByRef message, so a thrown exception from
        ''' the proxy is the only way this call reports trouble. Check the returned DataSet for
        ''' Nothing and for an empty Tables collection before reading Tables(0).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Politike_Print_CBONaziv", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Politike_Print_CBONazivResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Politike_Print_CBONaziv(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat and DoDat are sent as xs:dateTime text, so each value's DateTime.Kind decides
        ''' whether a time-zone offset goes with it. Nothing here checks that OdDat is not later
        ''' than DoDat; the pair is sent exactly as given. Whatever the caller leaves in sMessage is
        ''' sent as well, then replaced by the reply's value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Politike_Print", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Politike_PrintResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Politike_Print(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Naziv As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Under XmlSerializer the message element names come from the parameter names. Renaming or
        ''' reordering any of these fifteen parameters breaks the mapping to the service even though
        ''' the code still compiles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Politike_SydaVel", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Politike_SydaVelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Politike_SydaVel(ByVal FirmaID As String, ByVal xPartnerID As String, ByVal xSifra As String, ByVal xDatum As Date, ByVal XTipPartnera As String, ByVal xProizvodjac As String, ByVal xMarka As String, ByVal xGrupa As String, ByVal xRang As String, ByVal xKupacDobavljac As Integer, ByVal xVS As Integer, ByVal xSklad As Integer, ByVal xNC As Decimal, ByVal xVPC As Decimal, ByVal bForceMarza As Boolean) As System.Data.DataSet
        
        ''' <summary>
        ''' The DataSet is serialized whole, schema included, into a single request, so a large
        ''' sheet makes a large message. The receiving binding's size limit caps how many rows one
        ''' call can carry. An error comes back either as a thrown fault or inside the returned
        ''' String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_ImportExcel", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_ImportExcelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' SkladID and VS are Integer here, while Cjenovnik_ImportExcel_Novi takes VS As Short.
        ''' Moving a caller from this call to that one needs an explicit CShort under Option Strict
        ''' On. For 40000, which is past the Short limit of 32767, CShort throws OverflowException
        ''' before any message is built. Isprazni travels as xs:boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Cjenovnik_ImportExcel", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Cjenovnik_ImportExcelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Cjenovnik_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal SkladID As Integer, ByVal VS As Integer, ByVal Isprazni As Boolean) As String
        
        ''' <summary>
        ''' The DataSet's table and column names go into the message inside its embedded schema.
        ''' Renaming a column on the client therefore changes what the service receives, even though
        ''' nothing here fails to compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Konta_ImportExcel", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Konta_ImportExcelResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Konta_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean) As String
        
        ''' <summary>
        ''' IzNaziva and UNaziv are both String and sit side by side. Passing them in swapped order
        ''' compiles and sends a valid request with the two values exchanged. Vrsta is Integer here
        ''' but Short in Politike_ObrisiPoNazivu.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_PromjeniNaziv", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_PromjeniNazivResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_PromjeniNaziv(ByVal FirmaID As String, ByVal IzNaziva As String, ByVal UNaziv As String, ByVal Vrsta As Integer, ByVal Prijenos As String) As String
        
        ''' <summary>
        ''' Only the firm id is sent, so nothing on the client narrows what this call covers. If the
        ''' call ends in a TimeoutException, the reply was lost, but that does not show whether the
        ''' service finished. A retry sends the identical request again.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Politike_ObrsiSveIstekle", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Politike_ObrsiSveIstekleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Politike_ObrsiSveIstekle(ByVal FirmaID As String) As String
        
        ''' <summary>
        ''' The DataSet parameter is named xDS here, not DS. Under XmlSerializer that name is the
        ''' message element name, so it must keep matching the service's parameter name even though
        ''' other operations use DS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/MojaFirma_SnimiGodine", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/MojaFirma_SnimiGodineResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function MojaFirma_SnimiGodine(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet, ByVal porukaLoga As String) As String
        
        ''' <summary>
        ''' A DataSet passes through its own IXmlSerializable support, which writes its schema and a
        ''' diffgram. Row states such as Added, Modified and Deleted therefore travel with the rows.
        ''' Calling AcceptChanges before this call changes what the service is told about each row.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Stalna_AzurirajLokaciju", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Stalna_AzurirajLokacijuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Stalna_AzurirajLokaciju(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' This operation names its first parameter Firma where most others use FirmaID. Each name
        ''' has to match its own service counterpart, so aligning them on the client alone would
        ''' break the message mapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Brisi_Stalno_sa_Karticom", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Brisi_Stalno_sa_KarticomResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Brisi_Stalno_sa_Karticom(ByVal Firma As String, ByVal Sifra As String) As String
        
        ''' <summary>
        ''' Both Short flags are ByRef. The caller's values are sent, and on return they are
        ''' overwritten by the values the service sends back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/NabavneCijene_TekuceStanje", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/NabavneCijene_TekuceStanjeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NabavneCijene_TekuceStanje(ByVal FirmaID As String, ByRef isZadnja As Short, ByRef isZabraniCrverno As Short) As String
        
        ''' <summary>
        ''' The result is only a String. To see the stored state after a change, the caller has to
        ''' make a separate read such as NabavneCijene_TekuceStanje. Those two round trips are
        ''' independent, so another client's change can land between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/NabavneCijene_PromjeniMetodNC", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/NabavneCijene_PromjeniMetodNCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NabavneCijene_PromjeniMetodNC(ByVal FirmaID As String, ByVal MetodNC As Short) As String
        
        ''' <summary>
        ''' The flag is a Short, not a Boolean. Under Option Strict On, passing a Boolean needs
        ''' CShort, and CShort(True) gives -1, not 1. The service receives -1 in that case. The
        ''' parameter is ByVal here, although the same name is ByRef in NabavneCijene_TekuceStanje.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/NabavneCijene_PromjeniZabraniCrveno", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/NabavneCijene_PromjeniZabraniCrvenoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NabavneCijene_PromjeniZabraniCrveno(ByVal FirmaID As String, ByVal isZabraniCrverno As Short) As String
        
        ''' <summary>
        ''' Each _Novi import sends its Nacin value exactly as given; nothing on this side checks
        ''' its range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        ''' <summary>
        ''' Nacin and VS are both Short and sit next to each other. Swapping the two arguments
        ''' compiles and sends each value under the other's element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Cjenovnik_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Cjenovnik_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Cjenovnik_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short, ByVal VS As Short) As String
        
        ''' <summary>
        ''' This has the same parameter list as Artikli_ImportExcel_Novi and
        ''' ArtikliGrupe_ImportExcel_Novi. The compiler cannot catch a DataSet passed to the wrong
        ''' one of these; only the Action decides which server operation receives it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Partneri_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Partneri_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Partneri_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        ''' <summary>
        ''' Vrsta is Short here. A value held in an Integer, as Artikli_PromjeniNaziv takes it,
        ''' needs an explicit CShort and overflows above 32767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Politike_ObrisiPoNazivu", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Politike_ObrisiPoNazivuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Politike_ObrisiPoNazivu(ByVal FirmaID As String, ByVal Naziv As String, ByVal Vrsta As Short) As String
        
        ''' <summary>
        ''' The whole DataSet has to be written and sent before the service can reply. A large sheet
        ''' can therefore run past the binding's send or receive timeout while the service is still
        ''' working, which leaves the outcome unknown on the client.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/StalnaSredstva_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/StalnaSredstva_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StalnaSredstva_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        ''' <summary>
        ''' ZagID is a single Integer per call in place of a Nacin value. All rows in DS are sent
        ''' under that one id, so rows that belong to different ids need separate calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/NormativStavke_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/NormativStavke_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NormativStavke_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' The parameter list is exactly the same as NormativStavke_ImportExcel_Novi's. The two
        ''' differ only in their Action, so a mix-up compiles and reaches the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/tbrNeRealSta_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/tbrNeRealSta_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function tbrNeRealSta_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' There is no Nacin or id beside the DataSet. Anything that controls how the rows are
        ''' applied has to be inside DS itself or decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/SSMaster_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/SSMaster_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function SSMaster_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Every DataTable in DS is serialized, not only the one the service reads. Extra tables
        ''' left in the DataSet make the message larger and are still sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/ArtikliGrupe_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/ArtikliGrupe_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ArtikliGrupe_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        ''' <summary>
        ''' NizPLUs is one String, not an array. The whole list must be packed into that single
        ''' value in whatever format the service parses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_DeaktiviranSelektirane", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_DeaktiviranSelektiraneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_DeaktiviranSelektirane(ByVal FirmaID As String, ByVal NizPLUs As String) As String
        
        ''' <summary>
        ''' This has the same shape as the other _Novi imports that take a Nacin Short. The returned
        ''' String is the only result, so the caller has to read it to learn the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/ShemeKnjizenja_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/ShemeKnjizenja_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ShemeKnjizenja_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        ''' <summary>
        ''' IDS carries several ids in one String, as NizPLUs does above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Brisi_Politike_Multiple", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Brisi_Politike_MultipleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Brisi_Politike_Multiple(ByVal Firma As String, ByVal IDS As String) As String
        
        ''' <summary>
        ''' Returns a DataSet and also fills sMessage. A caller that checks only one of them can
        ''' miss what the other reports.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_PopulateDG", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_PopulateDGResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Partner_Doc_PopulateDG(ByVal FirmaID As String, ByVal PartnerID As String, ByVal PartnerPLU As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The record is chosen by Naziv and PartnerPLU, while Partner_Doc_PopulateDG also takes a
        ''' PartnerID. Any id the caller holds beyond the PLU is not sent with the delete.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_Delete", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_DeleteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Partner_Doc_Delete(ByVal FirmaID As String, ByVal Naziv As String, ByVal PartnerPLU As Integer) As String
        
        ''' <summary>
        ''' The Partner_Doc and Artikli_Doc View/New calls take one request object and return one
        ''' response object. Their inputs and results are members of those types, so a new field
        ''' means changing those types together with the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_View", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_ViewResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Partner_Doc_View(ByVal request As LineWin.CloudSifrarnici2.Partner_Doc_ViewRequest) As LineWin.CloudSifrarnici2.Partner_Doc_ViewResponse
        
        ''' <summary>
        ''' The caller builds a Partner_Doc_NewRequest and reads its results from the returned
        ''' response object, instead of passing loose arguments the way most operations here do.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_New", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Partner_Doc_NewResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Partner_Doc_New(ByVal request As LineWin.CloudSifrarnici2.Partner_Doc_NewRequest) As LineWin.CloudSifrarnici2.Partner_Doc_NewResponse
        
        ''' <summary>
        ''' Only the firm id and the DataSet are sent. As with SSMaster_ImportExcel_Novi, there is
        ''' no separate argument to control how the rows are applied.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/UgovoriOD_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/UgovoriOD_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function UgovoriOD_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' This mirrors Partner_Doc_PopulateDG, with ArtikalID and ArtikalPLU in place of the
        ''' partner pair. The same DataSet-plus-sMessage return pattern applies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_PopulateDG", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_PopulateDGResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_Doc_PopulateDG(ByVal FirmaID As String, ByVal ArtikalID As String, ByVal ArtikalPLU As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' A request object goes in and a response object comes back, as in Partner_Doc_New. The
        ''' two pairs of types are separate, so a change to one does not carry over to the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_New", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_NewResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_Doc_New(ByVal request As LineWin.CloudSifrarnici2.Artikli_Doc_NewRequest) As LineWin.CloudSifrarnici2.Artikli_Doc_NewResponse
        
        ''' <summary>
        ''' The caller reads its results from Artikli_Doc_ViewResponse members. Those types are
        ''' referenced by their full name under LineWin.CloudSifrarnici2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_View", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_ViewResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_Doc_View(ByVal request As LineWin.CloudSifrarnici2.Artikli_Doc_ViewRequest) As LineWin.CloudSifrarnici2.Artikli_Doc_ViewResponse
        
        ''' <summary>
        ''' The PLU parameter is named PLU here, not ArtikalPLU as in Artikli_Doc_PopulateDG. The
        ''' element name has to stay as the service defines it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_Delete", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Artikli_Doc_DeleteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Artikli_Doc_Delete(ByVal FirmaID As String, ByVal Naziv As String, ByVal PLU As Integer) As String
        
        ''' <summary>
        ''' This takes a DataSet, not raw XML text. Any XML has to be loaded into a DataSet before
        ''' the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Import_Racuna_XML", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Import_Racuna_XMLResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Import_Racuna_XML(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' This has the same parameter list as the other Nacin imports. Nacin is a Short, so a
        ''' value from an Integer source needs an explicit CShort, which throws above 32767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/VrsteNaloga_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/VrsteNaloga_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VrsteNaloga_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        ''' <summary>
        ''' This has the same shape as VrsteNaloga_ImportExcel_Novi. The returned String is the only
        ''' result, so a caller that ignores it learns nothing of the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/ObrJed_ImportExcel_Novi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/ObrJed_ImportExcel_NoviResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ObrJed_ImportExcel_Novi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal Nacin As Short) As String
        
        ''' <summary>
        ''' Kanali_PopulateGrid and Kanali_PopulateGridKanali have identical signatures. Calling the
        ''' wrong one compiles and reaches a different server operation, because only the Action
        ''' tells them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Kanali_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Kanali_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kanali_PopulateGrid(ByVal Firma As String, ByVal MyTip As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' MyTip is Integer here and in Kanali_PopulateGrid, while Kanali_Snimi takes its Tip as
        ''' Short. A value carried from one to the other needs CShort.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Kanali_PopulateGridKanali", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Kanali_PopulateGridKanaliResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kanali_PopulateGridKanali(ByVal Firma As String, ByVal MyTip As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Tip is a Short. A value taken from the Integer MyTip of the populate calls overflows
        ''' under CShort if it is above 32767, and the call is never sent. The rows in DS go with
        ''' their diffgram row states, as in Stalna_AzurirajLokaciju.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudSifrarnici2/Kanali_Snimi", ReplyAction:="http://tempuri.org/ICloudSifrarnici2/Kanali_SnimiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kanali_Snimi(ByVal FirmaID As String, ByVal isDodaj As Boolean, ByVal Novi As String, ByVal Tip As Short, ByVal DS As System.Data.DataSet) As String
        
    End Interface
    
End Namespace
