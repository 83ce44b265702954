' Declares the client-side WCF contract for a second remote service. Its operations fall into
' families: PopulateGrid and Load calls return a DataSet, most Snimi calls send a DataSet with an
' isNew flag, and every Brisi call sends a key and returns a String. No operation carries
' XmlSerializerFormat, so values use WCF's default data-contract serializer. Many calls end with
' ByRef sMessage, which WCF makes in-out: the caller's text is sent, and the variable is
' overwritten from the reply when the call returns. Parameter names are element names on the wire,
' so the mix of Firma and FirmaID must be kept exactly.
Option Strict On
Option Explicit On

Namespace CloudRealEstate
    
    ''' <summary>
    ''' No Namespace is set on the contract, so WCF's default contract namespace applies. That
    ''' default is also the prefix of every Action below, and each Action must match the service
    ''' character for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudRealEstate.ICloudReal")>  _
    Public Interface ICloudReal
        
        ''' <summary>
        ''' The DataSet and the updated sMessage come back in the same reply. The contract does not
        ''' say how a failure is split between them, so callers should inspect both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Objekti_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/Objekti_PopulateGridResponse")>  _
        Function Objekti_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String and has no sMessage, while PP_Snimi returns an Integer and reports
        ''' through sMessage. Code handling several Snimi calls cannot assume one result shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Objekti_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/Objekti_SnimiResponse")>  _
        Function Objekti_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Objekti_Brisi", ReplyAction:="http://tempuri.org/ICloudReal/Objekti_BrisiResponse")>  _
        Function Objekti_Brisi(ByVal Firma As String, ByVal SIFRA As String) As String
        
        ''' <summary>
        ''' Objects are keyed by a String ObjekatID here, while PP rows are addressed by an Integer
        ''' ID in PP_LoadFields and PP_Brisi. The two identifiers are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/PP_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/PP_PopulateGridResponse")>  _
        Function PP_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/PP_LoadFields", ReplyAction:="http://tempuri.org/ICloudReal/PP_LoadFieldsResponse")>  _
        Function PP_LoadFields(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' isNew travels as its own Boolean next to DS. The caller sets it independently of the
        ''' rows in the DataSet, so the two can disagree without any check in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/PP_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/PP_SnimiResponse")>  _
        Function PP_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/PP_Brisi", ReplyAction:="http://tempuri.org/ICloudReal/PP_BrisiResponse")>  _
        Function PP_Brisi(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' VrstaIzvedbe and VrstaDjelatnosti come as parallel PopulateGrid, Snimi and Brisi sets
        ''' with identical signatures that differ only by Action. A call to the wrong member of a
        ''' pair compiles and reaches the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/VrstaIzvedbe_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/VrstaIzvedbe_PopulateGridResponse")>  _
        Function VrstaIzvedbe_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/VrstaDjelatnosti_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/VrstaDjelatnosti_PopulateGridResponse")>  _
        Function VrstaDjelatnosti_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' There is no sMessage in this signature, so the Integer result is the caller's only
        ''' feedback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/VrstaIzvedbe_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/VrstaIzvedbe_SnimiResponse")>  _
        Function VrstaIzvedbe_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/VrstaDjelatnosti_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/VrstaDjelatnosti_SnimiResponse")>  _
        Function VrstaDjelatnosti_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/VrstaIzvedbe_Brisi", ReplyAction:="http://tempuri.org/ICloudReal/VrstaIzvedbe_BrisiResponse")>  _
        Function VrstaIzvedbe_Brisi(ByVal Firma As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/VrstaDjelatnosti_Brisi", ReplyAction:="http://tempuri.org/ICloudReal/VrstaDjelatnosti_BrisiResponse")>  _
        Function VrstaDjelatnosti_Brisi(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Jezik is a plain String on many reads in this contract, and nothing here limits which
        ''' values it may take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_PopulateGridResponse")>  _
        Function Ugovori_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_PopulateGrid_Prostori", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_PopulateGrid_ProstoriResponse")>  _
        Function Ugovori_PopulateGrid_Prostori(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_PopulateGrid_Ostale", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_PopulateGrid_OstaleResponse")>  _
        Function Ugovori_PopulateGrid_Ostale(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Ugovori_Load is keyed by UgovorID, while Ugovori_Load_Prostori and Ugovori_Load_Ostale
        ''' take their own row keys (UPP_ID, OU_ID). Of the three, Load_Prostori alone omits Jezik.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Load", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_LoadResponse")>  _
        Function Ugovori_Load(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Load_Prostori", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Load_ProstoriResponse")>  _
        Function Ugovori_Load_Prostori(ByVal FirmaID As String, ByVal UPP_ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Load_Ostale", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Load_OstaleResponse")>  _
        Function Ugovori_Load_Ostale(ByVal FirmaID As String, ByVal OU_ID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Ugovori_Brisi, Ugovori_Brisi_Prostori and Ugovori_Brisi_Ostale all take (Firma, ID As
        ''' Integer). The compiler cannot catch an ID meant for one being passed to another.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Brisi", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_BrisiResponse")>  _
        Function Ugovori_Brisi(ByVal Firma As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Brisi_Prostori", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Brisi_ProstoriResponse")>  _
        Function Ugovori_Brisi_Prostori(ByVal Firma As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Brisi_Ostale", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Brisi_OstaleResponse")>  _
        Function Ugovori_Brisi_Ostale(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Ugovori_Snimi and its Poslovni, Ostale, EuroStat and Alerti variants all share this
        ''' shape: a DataSet, an isNew flag and ByRef sMessage, returning an Integer. Only the
        ''' Action decides which service operation receives the rows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_SnimiResponse")>  _
        Function Ugovori_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Snimi_Poslovni", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Snimi_PoslovniResponse")>  _
        Function Ugovori_Snimi_Poslovni(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Snimi_Ostale", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Snimi_OstaleResponse")>  _
        Function Ugovori_Snimi_Ostale(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Statistika_Kup and Statistika_Dob have identical signatures, so only the Action tells
        ''' them apart.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Statistika_Kup", ReplyAction:="http://tempuri.org/ICloudReal/Statistika_KupResponse")>  _
        Function Statistika_Kup(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Statistika_Dob", ReplyAction:="http://tempuri.org/ICloudReal/Statistika_DobResponse")>  _
        Function Statistika_Dob(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The type argument is named TipPotrosnje here but TipTrosenja in PopulateGridBrojila,
        ''' Cijene_PopulateGrid and IndividualnaPotrosnja_Info; each name must stay as written.
        ''' Jezik and Brojilo are both Strings, and their order differs between this call and Info.
        ''' For example, passing ("EN", "B1") positionally to both sends "EN" as Jezik here but as
        ''' Brojilo in Info.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_PopulateGridResponse")>  _
        Function IndividualnaPotrosnja_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipPotrosnje As Integer, ByVal Jezik As String, ByVal Brojilo As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_PopulateGridBrojila", ReplyAction:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_PopulateGridBrojilaResponse")>  _
        Function IndividualnaPotrosnja_PopulateGridBrojila(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Mjesec and Godina are Short values, which cover 1 to 12 and four-digit years within the
        ''' Short range of -32768 to 32767. The String result is the only feedback, since there is
        ''' no sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_Novi", ReplyAction:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_NoviResponse")>  _
        Function IndividualnaPotrosnja_Novi(ByVal FirmaID As String, ByVal TipTroska As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal ObjekatID As String, ByVal Jezik As String, ByVal UslugaID As String, ByVal VrstaUsluge As Short) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_Brisi", ReplyAction:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_BrisiResponse")>  _
        Function IndividualnaPotrosnja_Brisi(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Unlike most Snimi operations, this one takes neither an isNew flag nor sMessage. The
        ''' DataSet and the returned String are all that pass between caller and service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_SnimiResponse")>  _
        Function IndividualnaPotrosnja_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet) As String
        
        ''' <summary>
        ''' Loads by an Integer ID, while Cijene_PopulateGrid lists by String ObjekatID and
        ''' TipTrosenja. The ID for Cijene_Load and Cijene_Brisi therefore has to come from a row
        ''' already read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Cijene_Load", ReplyAction:="http://tempuri.org/ICloudReal/Cijene_LoadResponse")>  _
        Function Cijene_Load(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Cijene_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/Cijene_SnimiResponse")>  _
        Function Cijene_Snimi(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Cijene_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/Cijene_PopulateGridResponse")>  _
        Function Cijene_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Cijene_Brisi", ReplyAction:="http://tempuri.org/ICloudReal/Cijene_BrisiResponse")>  _
        Function Cijene_Brisi(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' AutoFakture_Kreiraj repeats Calculate's first seven parameters in the same order. It
        ''' drops PrethodniMjesecZaIP and adds two DataSets, DSNP and DS. The contract does not tie
        ''' a Kreiraj call to an earlier Calculate call, so any such link is kept by the caller.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/AutoFakture_Calculate", ReplyAction:="http://tempuri.org/ICloudReal/AutoFakture_CalculateResponse")>  _
        Function AutoFakture_Calculate(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal Datum As Date, ByVal VS As Short, ByVal Jezik As String, ByVal UkljuciKojuVrstuUsluga As String, ByVal PrethodniMjesecZaIP As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Carries two whole DataSets in one request. Large tables can exceed the binding's message
        ''' size and reader quotas, which are set in endpoint configuration, not in this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/AutoFakture_Kreiraj", ReplyAction:="http://tempuri.org/ICloudReal/AutoFakture_KreirajResponse")>  _
        Function AutoFakture_Kreiraj(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Mjesec As Short, ByVal Godina As Short, ByVal Datum As Date, ByVal VS As Short, ByVal DSNP As System.Data.DataSet, ByVal Jezik As String, ByVal UkljuciKojuVrstuUsluga As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Excel_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/Excel_PopulateGridResponse")>  _
        Function Excel_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a Byte array rather than a DataSet, and this contract does not state its format.
        ''' The data-contract serializer sends bytes as base64 text, which grows the payload by a
        ''' third: 3,000 bytes travel as 4,000 characters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Statistika_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudReal/Statistika_PopulateGridResponse")>  _
        Function Statistika_PopulateGrid(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As Byte()
        
        ''' <summary>
        ''' Eurostat is spelled with a lowercase s here and in Ugovori_Brisi_Eurostat, but with a
        ''' capital S in Ugovori_Snimi_EuroStat and EuroStat_Snimi. Action strings are compared
        ''' exactly, so each spelling must stay as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_PopulateGrid_Eurostat", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_PopulateGrid_EurostatResponse")>  _
        Function Ugovori_PopulateGrid_Eurostat(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Snimi_EuroStat", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Snimi_EuroStatResponse")>  _
        Function Ugovori_Snimi_EuroStat(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Brisi_Eurostat", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Brisi_EurostatResponse")>  _
        Function Ugovori_Brisi_Eurostat(ByVal Firma As String, ByVal ID As Integer) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Eurostat_PopulateUgovori", ReplyAction:="http://tempuri.org/ICloudReal/Eurostat_PopulateUgovoriResponse")>  _
        Function Eurostat_PopulateUgovori(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The key is named UgovoriID here rather than UgovorID. Because parameter names are
        ''' element names on the wire, it must keep this exact spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Eurostat_PopulateEurostat", ReplyAction:="http://tempuri.org/ICloudReal/Eurostat_PopulateEurostatResponse")>  _
        Function Eurostat_PopulateEurostat(ByVal FirmaID As String, ByVal UgovoriID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sends single values rather than a DataSet. Iznos is a Decimal, serialized as an exact
        ''' decimal, so no binary rounding is added in transit. NizID is a free String that this
        ''' contract does not constrain.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/EuroStat_Snimi", ReplyAction:="http://tempuri.org/ICloudReal/EuroStat_SnimiResponse")>  _
        Function EuroStat_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal Datum As Date, ByVal Iznos As Decimal, ByVal PrimjeniNaSave As Boolean, ByVal NizID As String, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' PopulateGridDokumenti and PopulateGrid_Alerti have no sMessage, so any problem can reach
        ''' the caller only through the DataSet or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/PopulateGridDokumenti", ReplyAction:="http://tempuri.org/ICloudReal/PopulateGridDokumentiResponse")>  _
        Function PopulateGridDokumenti(ByVal FirmaID As String, ByVal UgovorID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/PopulateGrid_Alerti", ReplyAction:="http://tempuri.org/ICloudReal/PopulateGrid_AlertiResponse")>  _
        Function PopulateGrid_Alerti(ByVal FirmaID As String, ByVal UgovorID As Integer) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Snimi_Alerti", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Snimi_AlertiResponse")>  _
        Function Ugovori_Snimi_Alerti(ByVal Firma As String, ByVal DS As System.Data.DataSet, ByVal isNew As Boolean, ByRef sMessage As String) As Integer
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Brisi_Alerti", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_Brisi_AlertiResponse")>  _
        Function Ugovori_Brisi_Alerti(ByVal Firma As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' This is the only operation in this contract that sends one request object and gets back
        ''' one response object. Its fields are defined by UskladjivanjeTroskovaRequest and
        ''' UskladjivanjeTroskovResponse, not by parameters here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/RealUskladjivanjeTroskova", ReplyAction:="http://tempuri.org/ICloudReal/RealUskladjivanjeTroskovaResponse")>  _
        Function RealUskladjivanjeTroskova(ByVal request As UskladjivanjeTroskovaRequest) As UskladjivanjeTroskovResponse
        
        ''' <summary>
        ''' Here Datum comes before Mjesec and Godina, and those two are Integer rather than Short.
        ''' Arguments copied in the order used by AutoFakture_Kreiraj would therefore be misplaced.
        ''' There is also no sMessage, so the String result is the only feedback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/AutoFakture_SELRENEX_Kreiraj", ReplyAction:="http://tempuri.org/ICloudReal/AutoFakture_SELRENEX_KreirajResponse")>  _
        Function AutoFakture_SELRENEX_Kreiraj(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal Mjesec As Integer, ByVal Godina As Integer, ByVal DSNP As System.Data.DataSet, ByVal Jezik As String) As String
        
        ''' <summary>
        ''' OdDat and DoDat are sent as two date-time elements with no ordering check here. Whether
        ''' either end is inclusive is decided by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Report_Rekapitulacija", ReplyAction:="http://tempuri.org/ICloudReal/Report_RekapitulacijaResponse")>  _
        Function Report_Rekapitulacija(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only Firma and UgovorID and returns a String. No DataSet is sent, so whatever the
        ''' copy contains is assembled by the service from that key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/Ugovori_Copy", ReplyAction:="http://tempuri.org/ICloudReal/Ugovori_CopyResponse")>  _
        Function Ugovori_Copy(ByVal Firma As String, ByVal UgovorID As Integer) As String
        
        ''' <summary>
        ''' Returns a String and also fills ByRef sMessage, so two separate text values come back
        ''' from one call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_Info", ReplyAction:="http://tempuri.org/ICloudReal/IndividualnaPotrosnja_InfoResponse")>  _
        Function IndividualnaPotrosnja_Info(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal TipTrosenja As Integer, ByVal Brojilo As String, ByVal Jezik As String, ByRef sMessage As String) As String
        
    End Interface
    
End Namespace
