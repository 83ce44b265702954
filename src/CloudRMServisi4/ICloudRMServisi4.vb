' Declares the client-side WCF service contract through which the program calls a remote SOAP
' service; each method maps to one SOAP action named after the interface and the method, and its
' reply action adds "Response" to that name. Calls go out through a channel or client built over
' this interface, and the endpoint configuration is matched by the ConfigurationName given on the
' interface. Every operation with a flat parameter list takes FirmaID as its first string
' argument. Twelve others send one request object and receive one response object, whose members
' define the message. Six operations also hand values back through ByRef parameters besides their
' return value.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CloudRMServisi4
    
    ''' <summary>
    ''' ConfigurationName must equal the contract name used by the client endpoint in configuration,
    ''' or channel creation cannot find an endpoint for this interface. The GeneratedCode attribute
    ''' marks the interface as produced by a System.ServiceModel tool. Any hand change must stay in
    ''' step with the contract the service publishes. Every operation uses the XmlSerializer, so in
    ''' the default wrapped style the method name and each parameter name become XML element names.
    ''' Renaming a method or parameter, or changing only its letter case, changes the message even
    ''' though the Action strings stay fixed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRMServisi4.ICloudRMServisi4")>  _
    Public Interface ICloudRMServisi4
        
        ''' <summary>
        ''' Skladiste, Godina and nacin are Short. Because Option Strict is off, a caller may pass
        ''' an Integer and it narrows only at run time: passing 40000 throws OverflowException,
        ''' since Short ends at 32767. sMsg is ByRef, so WCF sends the caller's value in the request
        ''' and copies the server's value back from the reply into the caller's variable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/KontrolaGK_RM2", ReplyAction:="http://tempuri.org/ICloudRMServisi4/KontrolaGK_RM2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function KontrolaGK_RM2(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Godina As Short, ByVal nacin As Short, ByRef sMsg As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The input DataSet travels as its own XML, schema included, through IXmlSerializable. The
        ''' server therefore receives the caller's table and column layout as it stands at call
        ''' time, and a mismatch with what the server reads shows up only on the server side. The
        ''' string result is the only thing returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/NarudzbeKupacaWizardKreiranje", ReplyAction:="http://tempuri.org/ICloudRMServisi4/NarudzbeKupacaWizardKreiranjeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function NarudzbeKupacaWizardKreiranje(ByVal FirmaID As String, ByVal xDS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Here Skladiste is declared Integer, whereas KontrolaGK_RM2 declares a parameter of the
        ''' same name as Short. Callers cannot reuse one variable type for that name across
        ''' operations without conversions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/PomDok_RasporedKolicinaSaLagera", ReplyAction:="http://tempuri.org/ICloudRMServisi4/PomDok_RasporedKolicinaSaLageraResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PomDok_RasporedKolicinaSaLagera(ByVal FirmaID As String, ByVal Skladiste As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' KalkID and NarID are both Integer and are sent as named elements in declaration order.
        ''' If a caller swaps the two values, the types still check and the mistake only surfaces in
        ''' the server's result string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_PovezivanjeSaNarudzbom", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_PovezivanjeSaNarudzbomResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacija_PovezivanjeSaNarudzbom(ByVal FirmaID As String, ByVal KalkID As Integer, ByVal NarID As Integer) As String
        
        ''' <summary>
        ''' The DataSet is sent together with KalkSklad as Short and KalkDok as String. The Short
        ''' narrowing rule described for KontrolaGK_RM2 applies to KalkSklad.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_RasporedNenarucenihKolicina", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_RasporedNenarucenihKolicinaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacija_RasporedNenarucenihKolicina(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal KalkSklad As Short, ByVal KalkDok As String) As String
        
        ''' <summary>
        ''' Takes the same ZagID and Dobav pair as Kalkulacija_RasporedNarucenihKolicina below, but
        ''' returns a DataSet instead of a status string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_RasporedNenarucenihGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_RasporedNenarucenihGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacija_RasporedNenarucenihGrid(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dobav As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the longest Kalkulacija signature, with seven arguments. KalkSklad and KalkVS
        ''' are Short and the three Kalk strings sit between them. Positional mistakes among the
        ''' adjacent String arguments are not caught by the compiler.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_RasporedNarucenihKolicina", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Kalkulacija_RasporedNarucenihKolicinaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacija_RasporedNarucenihKolicina(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dobav As String, ByVal KalkSklad As Short, ByVal KalkDok As String, ByVal KalkObrJed As String, ByVal KalkVS As Short) As String
        
        ''' <summary>
        ''' FirmaID is the only input, so the returned DataSet depends only on that value and on the
        ''' server's own state.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_ArhivaGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_ArhivaGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_ArhivaGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' NazID is Integer and the reply is a plain string. Any success or failure detail has to
        ''' be read from that string, because no fault contract is declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_OsvjeziPostojeceKolicine", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_OsvjeziPostojeceKolicineResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_OsvjeziPostojeceKolicine(ByVal FirmaID As String, ByVal NazID As Integer) As String
        
        ''' <summary>
        ''' Adds Dobav to the NazID key and returns a DataSet. The same Integer-plus-string pair
        ''' appears, with a different ID name, in ZbirneNar_PregledNarucenihKolicinaPoProdavnicama.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PregledPoDobavljacu", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PregledPoDobavljacuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_PregledPoDobavljacu(ByVal FirmaID As String, ByVal NazID As Integer, ByVal Dobav As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is the first of the request/response-object operations. The parameters and results
        ''' live in ZbirneNar_CboDobavljacaNaNarudzbiRequest and
        ''' ZbirneNar_CboDobavljacaNaNarudzbiResponse, so this line fixes only the action and the
        ''' two type names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_CboDobavljacaNaNarudzbi", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_CboDobavljacaNaNarudzbiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_CboDobavljacaNaNarudzbi(ByVal request As ZbirneNar_CboDobavljacaNaNarudzbiRequest) As ZbirneNar_CboDobavljacaNaNarudzbiResponse
        
        ''' <summary>
        ''' The ID parameter is spelled NAZID here, while neighbouring operations use NazID. Because
        ''' XML element names are case sensitive, this spelling is part of the wire contract for
        ''' this operation alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_ZakljuciNarudzbu", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_ZakljuciNarudzbuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_ZakljuciNarudzbu(ByVal FirmaID As String, ByVal NAZID As Integer) As String
        
        ''' <summary>
        ''' skinutaKolicina is Decimal, which the XmlSerializer writes as xs:decimal, so fractional
        ''' quantities keep their exact decimal digits. The Boolean result is the only outcome
        ''' returned to the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_ObrisiStavkuVecNarucenu", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_ObrisiStavkuVecNarucenuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_ObrisiStavkuVecNarucenu(ByVal FirmaID As String, ByVal nasID As Integer, ByVal dobav As String, ByVal skinutaKolicina As Decimal) As Boolean
        
        ''' <summary>
        ''' noviNiz and noviUkupniNiz are free strings; their content and format are interpreted
        ''' only by the server. The Boolean result is all the caller gets back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_DodajJednuNarudzbuNaZbirnu", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_DodajJednuNarudzbuNaZbirnuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_DodajJednuNarudzbuNaZbirnu(ByVal FirmaID As String, ByVal noviNiz As String, ByVal noviUkupniNiz As String, ByVal NazID As Integer) As Boolean
        
        ''' <summary>
        ''' The result reaches the caller through two channels: the Boolean return value and the
        ''' ByRef sMsg, which is sent with its current value and overwritten from the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_SkiniJednuNarudzbuIzZbirne", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_SkiniJednuNarudzbuIzZbirneResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_SkiniJednuNarudzbuIzZbirne(ByVal FirmaID As String, ByVal nizNar As String, ByVal rmzID As Integer, ByRef sMsg As String) As Boolean
        
        ''' <summary>
        ''' Sends a DataSet along with NasID and dolaznoSklad. Since dolaznoSklad is Short, values
        ''' outside plus or minus 32767 fail on the caller side before any message is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_DetaljiStavke_Snimi", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_DetaljiStavke_SnimiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_DetaljiStavke_Snimi(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NasID As Integer, ByVal dolaznoSklad As Short) As Boolean
        
        ''' <summary>
        ''' Has exactly the same four parameters as ZbirneNar_DetaljiStavke below but returns
        ''' Boolean. Only the method name and the Action tell the two apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_OdbijSvuKolicinuJedneStavke", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_OdbijSvuKolicinuJedneStavkeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_OdbijSvuKolicinuJedneStavke(ByVal FirmaID As String, ByVal NazID As Integer, ByVal NasID As Integer, ByVal zaSifru As String) As Boolean
        
        ''' <summary>
        ''' The DataSet counterpart of ZbirneNar_OdbijSvuKolicinuJedneStavke, taking NazID, NasID
        ''' and zaSifru in the same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_DetaljiStavke", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_DetaljiStavkeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_DetaljiStavke(ByVal FirmaID As String, ByVal NazID As Integer, ByVal NasID As Integer, ByVal zaSifru As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Has nine parameters, including two Decimals and a Boolean. nasID and nasxID are adjacent
        ''' Integers, as are Kolicina and NC as Decimals, so swapped arguments compile without
        ''' warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNarSta_Narucivanje_Snimi", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNarSta_Narucivanje_SnimiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNarSta_Narucivanje_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal nasID As Integer, ByVal nasxID As Integer, ByVal Dobav As String, ByVal Sifra As String, ByVal Kolicina As Decimal, ByVal NC As Decimal, ByVal pojedinacnaIzmjeni As Boolean) As String
        
        ''' <summary>
        ''' Both lookup values are strings; the DataSet returned is whatever the server builds for
        ''' that pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_GridoviNabavka_Cjenovnici", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_GridoviNabavka_CjenovniciResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_GridoviNabavka_Cjenovnici(ByVal FirmaID As String, ByVal zaSifru As String, ByVal OriginalBroj As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Besides FirmaID, Juzer is the only input to this DataSet result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_PopulateGrid(ByVal FirmaID As String, ByVal Juzer As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes FirmaID alone and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PopulateGridAktivna", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PopulateGridAktivnaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_PopulateGridAktivna(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' NaDan is a Date that the XmlSerializer writes as xs:dateTime. This is the only operation
        ''' in the contract whose return type is Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_NovaNarudzba", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_NovaNarudzbaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_NovaNarudzba(ByVal FirmaID As String, ByVal NaDan As Date, ByVal nizID As String) As Integer
        
        ''' <summary>
        ''' skladStanja is Integer here, unlike the Short storage arguments in several other
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_GridStavki", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_GridStavkiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_GridStavki(ByVal FirmaID As String, ByVal ID As Integer, ByVal skladStanja As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Same shape as ZbirneNar_PregledPoDobavljacu but keyed by nasID instead of NazID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PregledNarucenihKolicinaPoProdavnicama", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ZbirneNar_PregledNarucenihKolicinaPoProdavnicamaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ZbirneNar_PregledNarucenihKolicinaPoProdavnicama(ByVal FirmaID As String, ByVal nasID As Integer, ByVal Dobav As String) As System.Data.DataSet
        
        ''' <summary>
        ''' This is a request/response-object operation: the report parameters and the returned data
        ''' are members of RM_KarticeRobe_ReportRequest and RM_KarticeRobe_ReportResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_KarticeRobe_Report(ByVal request As RM_KarticeRobe_ReportRequest) As RM_KarticeRobe_ReportResponse
        
        ''' <summary>
        ''' Uses its own request and response pair, separate from RM_KarticeRobe_Report, so the two
        ''' message types can change independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_Report_Sint", ReplyAction:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_Report_SintResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_KarticeRobe_Report_Sint(ByVal request As RM_KarticeRobe_Report_SintRequest) As RM_KarticeRobe_Report_SintResponse
        
        ''' <summary>
        ''' bezObziraDobavljaca and samoIspodMinimum are Short, while bSvaSkladista is Boolean. The
        ''' Short arguments carry numeric values that the server interprets, not True or False.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/RM_NarudzbeDob_NaruciDoMax", ReplyAction:="http://tempuri.org/ICloudRMServisi4/RM_NarudzbeDob_NaruciDoMaxResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_NarudzbeDob_NaruciDoMax(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Dobavljac As String, ByVal Datum As Date, ByVal Skladiste As Short, ByVal Vrsta As Short, ByVal bezObziraDobavljaca As Short, ByVal nizGrupa As String, ByVal samoIspodMinimum As Short, ByVal bSvaSkladista As Boolean) As String
        
        ''' <summary>
        ''' Has ten parameters, and nizZaglavlja is a single string. spojiKolicine and
        ''' cijenePoPolitikama are adjacent Booleans, so their order must be preserved by hand.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/FaktServisi_NoveFakture_OdRaznihRobnih", ReplyAction:="http://tempuri.org/ICloudRMServisi4/FaktServisi_NoveFakture_OdRaznihRobnihResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FaktServisi_NoveFakture_OdRaznihRobnih(ByVal FirmaID As String, ByVal NaSkladistu As Integer, ByVal nizZaglavlja As String, ByVal naDan As Date, ByVal VS As Short, ByVal spojiKolicine As Boolean, ByVal cijenePoPolitikama As Boolean, ByVal nacinKreiranja As Short, ByVal polazniVD As Short, ByVal Juzer As String) As String
        
        ''' <summary>
        ''' Has fifteen parameters, the longest list in the contract, including six consecutive
        ''' string lists from NizProizvodjaca to xNizRang. Positional slips among them compile
        ''' without complaint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Fakture_NoveStavkeWizard", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Fakture_NoveStavkeWizardResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_NoveStavkeWizard(ByVal FirmaID As String, ByVal Kupac As String, ByVal NaDan As Date, ByVal Skladiste As Short, ByVal VS As Short, ByVal VD As Short, ByVal NizProizvodjaca As String, ByVal NizUvoznika As String, ByVal NizGrupa As String, ByVal xNizMarke As String, ByVal xNizBrend As String, ByVal xNizRang As String, ByVal juzer As String, ByVal uZag As Integer, ByVal samoNjegovi As Boolean) As String
        
        ''' <summary>
        ''' Both the arguments and the result are wrapped in Fakture_ExportExcel_v1_v2Request and
        ''' Fakture_ExportExcel_v1_v2Response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Fakture_ExportExcel_v1_v2", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Fakture_ExportExcel_v1_v2Response"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_ExportExcel_v1_v2(ByVal request As Fakture_ExportExcel_v1_v2Request) As Fakture_ExportExcel_v1_v2Response
        
        ''' <summary>
        ''' Uses the PrometPredracuna_ByteRequest and PrometPredracuna_ByteResponse wrapper types
        ''' for its whole message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/PrometPredracuna_Byte", ReplyAction:="http://tempuri.org/ICloudRMServisi4/PrometPredracuna_ByteResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PrometPredracuna_Byte(ByVal request As PrometPredracuna_ByteRequest) As PrometPredracuna_ByteResponse
        
        ''' <summary>
        ''' Takes FirmaID alone and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Kalo_VD", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Kalo_VDResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalo_VD(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Tender is a single Integer key for the returned DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Tender_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Tender_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Tender_Report(ByVal FirmaID As String, ByVal Tender As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' RokFefo is a String while RokkMetod is a Date and Metod is a Short. sMessage is ByRef
        ''' and returns alongside the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Rok_Report", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Rok_ReportResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Rok_Report(ByVal FirmaID As String, ByVal Kupac As String, ByVal Sifra As String, ByVal RokFefo As String, ByVal RokkMetod As Date, ByVal Metod As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes zagID as Integer and returns a string result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/DodavanjeRokova_FaktureFEFOMetoda", ReplyAction:="http://tempuri.org/ICloudRMServisi4/DodavanjeRokova_FaktureFEFOMetodaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DodavanjeRokova_FaktureFEFOMetoda(ByVal FirmaID As String, ByVal zagID As Integer) As String
        
        ''' <summary>
        ''' Has exactly the same signature as DodavanjeRokova_Prijenosnice_PoProdaji below. A call
        ''' routed to the wrong one type-checks and differs only in the Action sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/DodavanjeRokova_Prijenosnice_FEFOMetoda", ReplyAction:="http://tempuri.org/ICloudRMServisi4/DodavanjeRokova_Prijenosnice_FEFOMetodaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DodavanjeRokova_Prijenosnice_FEFOMetoda(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal Skladiste2 As Short) As String
        
        ''' <summary>
        ''' Its parameter list matches DodavanjeRokova_Prijenosnice_FEFOMetoda; only the method name
        ''' and the Action select this server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/DodavanjeRokova_Prijenosnice_PoProdaji", ReplyAction:="http://tempuri.org/ICloudRMServisi4/DodavanjeRokova_Prijenosnice_PoProdajiResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function DodavanjeRokova_Prijenosnice_PoProdaji(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal Skladiste2 As Short) As String
        
        ''' <summary>
        ''' This is the only operation with two ByRef values. UkupnoMPV comes back as a Decimal and
        ''' sMessage as a string, in addition to the DataSet. isUnionF is Short, not Boolean.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Report_ZaduzenjeVozaca", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Report_ZaduzenjeVozacaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Report_ZaduzenjeVozaca(ByVal FirmaID As String, ByVal Fazs As String, ByVal Jezik As String, ByRef UkupnoMPV As Decimal, ByVal isUnionF As Short, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the DataSet alone after FirmaID. Fakture_ImportServis_FU takes the same pair plus
        ''' NacinPlacanja.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Fakture_ImportServis", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Fakture_ImportServisResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_ImportServis(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Matches Fakture_ImportServis except for the trailing NacinPlacanja Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Fakture_ImportServis_FU", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Fakture_ImportServis_FUResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Fakture_ImportServis_FU(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal NacinPlacanja As Short) As String
        
        ''' <summary>
        ''' Knjizeno is passed as a String rather than a Boolean, so its accepted values are decided
        ''' by the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/StanjeArtikalaSvihNaSkladistu", ReplyAction:="http://tempuri.org/ICloudRMServisi4/StanjeArtikalaSvihNaSkladistuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function StanjeArtikalaSvihNaSkladistu(ByVal FirmaID As String, ByVal SkladID As Short, ByVal NaDan As Date, ByVal Knjizeno As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SkladID is Short and naDan is a Date.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/PopulateGridRadnihnalogaZaPrijenosnicu", ReplyAction:="http://tempuri.org/ICloudRMServisi4/PopulateGridRadnihnalogaZaPrijenosnicuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridRadnihnalogaZaPrijenosnicu(ByVal FirmaID As String, ByVal SkladID As Short, ByVal naDan As Date) As System.Data.DataSet
        
        ''' <summary>
        ''' VD is Integer here, while other operations declare VD or vd as Short. sMessage comes
        ''' back ByRef next to the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ROL_ZahtjevZaOvjeru", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ROL_ZahtjevZaOvjeruResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ROL_ZahtjevZaOvjeru(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal VD As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' All three IDs are Integer and adjacent, so ZagID and ZagID2 can be swapped without any
        ''' compiler warning.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Prijenosnice_OsvjeziNC", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Prijenosnice_OsvjeziNCResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Prijenosnice_OsvjeziNC(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal ZagID2 As Integer, ByVal Sklad1 As Integer) As String
        
        ''' <summary>
        ''' Takes the same arguments as FEFOUnion_Prijenosnice and FEFOUnion_Parcijalno; the Action
        ''' alone selects the server path.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/FEFOUnion", ReplyAction:="http://tempuri.org/ICloudRMServisi4/FEFOUnionResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFOUnion(ByVal FirmaID As String, ByVal zagID As Integer) As String
        
        ''' <summary>
        ''' Same signature as FEFOUnion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/FEFOUnion_Prijenosnice", ReplyAction:="http://tempuri.org/ICloudRMServisi4/FEFOUnion_PrijenosniceResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFOUnion_Prijenosnice(ByVal FirmaID As String, ByVal zagID As Integer) As String
        
        ''' <summary>
        ''' Uses the KarticeRobeReq and ReportOdgovor types instead of operation-named wrappers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_Report_PS", ReplyAction:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_Report_PSResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_KarticeRobe_Report_PS(ByVal request As KarticeRobeReq) As ReportOdgovor
        
        ''' <summary>
        ''' Has its own request and response types, distinct from RM_KarticeRobe_Report_PS.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_Report_Sint_PS", ReplyAction:="http://tempuri.org/ICloudRMServisi4/RM_KarticeRobe_Report_Sint_PSResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function RM_KarticeRobe_Report_Sint_PS(ByVal request As RM_KarticeRobe_Report_Sint_PSRequest) As RM_KarticeRobe_Report_Sint_PSResponse
        
        ''' <summary>
        ''' Takes FirmaID alone and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_PopulateGridZag", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_PopulateGridZagResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_PopulateGridZag(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID selects the rows returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_PopulateGridSta", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_PopulateGridStaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the same arguments as Vauceri_PopulateGridSta but calls a different action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_LoadZaglavlje", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_LoadZaglavljeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_LoadZaglavlje(ByVal FirmaID As String, ByVal ZagID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' StaID keys the returned DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_LoadStavku", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_LoadStavkuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_LoadStavku(ByVal FirmaID As String, ByVal StaID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' The string result is the only report of the deletion outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_BrisiZaglavlje", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_BrisiZaglavljeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_BrisiZaglavlje(ByVal FirmaID As String, ByVal ZagID As Integer) As String
        
        ''' <summary>
        ''' Uses lower-case staID, unlike StaID in Vauceri_LoadStavku, which matters for the XML
        ''' element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_BrisiStavku", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_BrisiStavkuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_BrisiStavku(ByVal FirmaID As String, ByVal staID As Integer) As String
        
        ''' <summary>
        ''' Returns SnimiOdgovor, the same response type as Vauceri_SnimiStavku and
        ''' Inventure_SpajanjeSifriAzuriranjeStanjaSave. Changing that type affects all three
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_SnimiZaglavlje", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_SnimiZaglavljeResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_SnimiZaglavlje(ByVal request As VaucerZag) As SnimiOdgovor
        
        ''' <summary>
        ''' Takes a VaucerSta object and returns the shared SnimiOdgovor type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_SnimiStavku", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_SnimiStavkuResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_SnimiStavku(ByVal request As VaucerSta) As SnimiOdgovor
        
        ''' <summary>
        ''' Both the parameters and the result are members of Vauceri_ImportSerijskihRequest and
        ''' Vauceri_ImportSerijskihResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Vauceri_ImportSerijskih", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Vauceri_ImportSerijskihResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Vauceri_ImportSerijskih(ByVal request As Vauceri_ImportSerijskihRequest) As Vauceri_ImportSerijskihResponse
        
        ''' <summary>
        ''' zaGOdinu is Integer, whereas KontrolaGK_RM2 passes its year-like argument as Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/PopulateGridCijelogRobnog", ReplyAction:="http://tempuri.org/ICloudRMServisi4/PopulateGridCijelogRobnogResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function PopulateGridCijelogRobnog(ByVal FirmaID As String, ByVal zaGOdinu As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' OdDat and DoDat are both Dates; swapping them compiles. sMessage is returned ByRef.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Popust_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Popust_PopulateGridResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Popust_PopulateGrid(ByVal FirmaID As String, ByVal VS As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Has the same signature as FEFOUnion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/FEFOUnion_Parcijalno", ReplyAction:="http://tempuri.org/ICloudRMServisi4/FEFOUnion_ParcijalnoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFOUnion_Parcijalno(ByVal FirmaID As String, ByVal zagID As Integer) As String
        
        ''' <summary>
        ''' Has the same signature as FEFOUnion_Prijenosnice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/FEFOUnion_Prijenosnice_Parcijalno", ReplyAction:="http://tempuri.org/ICloudRMServisi4/FEFOUnion_Prijenosnice_ParcijalnoResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function FEFOUnion_Prijenosnice_Parcijalno(ByVal FirmaID As String, ByVal zagID As Integer) As String
        
        ''' <summary>
        ''' The DataSet is sent as XML with its schema, and the string result is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/ImportExcelIPI", ReplyAction:="http://tempuri.org/ICloudRMServisi4/ImportExcelIPIResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ImportExcelIPI(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Sends an InvStanjaReq and receives an InvStanjaResp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Inventure_SpajanjeSifriAzuriranjeStanjaNew", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Inventure_SpajanjeSifriAzuriranjeStanjaNewResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventure_SpajanjeSifriAzuriranjeStanjaNew(ByVal request As InvStanjaReq) As InvStanjaResp
        
        ''' <summary>
        ''' Uses the InventuraSnimanje request and the shared SnimiOdgovor response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Inventure_SpajanjeSifriAzuriranjeStanjaSave", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Inventure_SpajanjeSifriAzuriranjeStanjaSaveResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Inventure_SpajanjeSifriAzuriranjeStanjaSave(ByVal request As InventuraSnimanje) As SnimiOdgovor
        
        ''' <summary>
        ''' vs and vd are Short and dolaznoSkladiste follows them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Kalkulacije_KreiranjePoCarinskimTarifama", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Kalkulacije_KreiranjePoCarinskimTarifamaResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacije_KreiranjePoCarinskimTarifama(ByVal FirmaID As String, ByVal zagID As Integer, ByVal vs As Short, ByVal vd As Short, ByVal dolaznoSkladiste As Short) As String
        
        ''' <summary>
        ''' zagID is declared String here, while every other zagID in the contract is Integer, so
        ''' callers pass it as text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudRMServisi4/Kalkulacije_DodajSerBr_kaoUCD_naSveArtikle", ReplyAction:="http://tempuri.org/ICloudRMServisi4/Kalkulacije_DodajSerBr_kaoUCD_naSveArtikleResponse"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function Kalkulacije_DodajSerBr_kaoUCD_naSveArtikle(ByVal FirmaID As String, ByVal zagID As String) As String
        
    End Interface

End Namespace
