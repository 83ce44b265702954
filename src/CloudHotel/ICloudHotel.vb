' Declares the WCF service contract through which the application reaches a remote service. Each
' method is one request–reply SOAP operation, and its attribute fixes the Action URI that the
' service dispatches on. The proxy that implements this interface turns a call into a request
' message, then maps the reply back onto the return value and onto any ByRef arguments. Nearly
' every operation takes a FirmaID string first and returns a DataSet, a String, an Integer, a
' Short or a Decimal. The contract holds no state and declares no order between operations, so
' each call stands alone as far as this interface shows.
Option Strict On
Option Explicit On


Namespace CloudHotel
    
    ''' <summary>
    ''' ConfigurationName is set explicitly, so endpoint configuration finds this contract by the
    ''' string "CloudHotel.ICloudHotel" and not by the .NET type name. Moving or renaming the
    ''' interface leaves that binding intact, but editing the string breaks it. No Namespace is
    ''' given, so WCF uses its default tempuri namespace, and that namespace is the prefix of every
    ''' Action below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudHotel.ICloudHotel")>  _
    Public Interface ICloudHotel
        
        ''' <summary>
        ''' The Action has the form namespace/ICloudHotel/OperationName, and the ReplyAction is the
        ''' same string with "Response" appended. The service routes on these strings, not on the VB
        ''' method name, so renaming the method alone changes nothing on the wire. Parameter names
        ''' are serialized as element names, though. Renaming FirmaID or ObjekatID here changes the
        ''' request body, and the service would no longer find the value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/GetHotelDefaults", ReplyAction:="http://tempuri.org/ICloudHotel/GetHotelDefaultsResponse")>  _
        Function GetHotelDefaults(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only FirmaID. The returned DataSet carries its own schema in the reply, so its
        ''' tables and columns are whatever the service built, and callers must not assume a fixed
        ''' layout from this declaration.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Objekti_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Objekti_PopulateGridResponse")>  _
        Function Objekti_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ID is a String for this entity, and AKIVNO, KONTO_SKLAD, KONTO_MINI and BEZZURNAL are
        ''' Short rather than Boolean. The leading underscores in _START, _END and _POVEZANA are
        ''' part of the element names, so they must stay exactly as written. There is no ByRef
        ''' message, so any outcome text can come only through the String return value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Objekti_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Objekti_SnimiResponse")>  _
        Function Objekti_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As String, ByVal NAZIV As String, ByVal NAZIV2 As String, ByVal AKIVNO As Short, ByVal KONTO_SKLAD As Short, ByVal KONTO_MINI As Short, ByVal _START As String, ByVal _END As String, ByVal _POVEZANA As String, ByVal BEZZURNAL As Short) As String
        
        ''' <summary>
        ''' Deletes by a String ID within FirmaID. The ID type must match the one used by
        ''' Objekti_Snimi, because both are String for this entity.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Objekti_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Objekti_BrisiResponse")>  _
        Function Objekti_Brisi(ByVal FirmaID As String, ByVal ID As String) As String
        
        ''' <summary>
        ''' Same shape as Objekti_PopulateGrid, a single FirmaID in and a DataSet out, but under its
        ''' own Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/TipoviSoba_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/TipoviSoba_PopulateGridResponse")>  _
        Function TipoviSoba_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' String ID, like the Objekti operations. Sobe, Safe, Events and others use Integer keys
        ''' instead, so IDs cannot be passed interchangeably between groups.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/TipoviSoba_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/TipoviSoba_BrisiResponse")>  _
        Function TipoviSoba_Brisi(ByVal FirmaID As String, ByVal ID As String) As String
        
        ''' <summary>
        ''' The parameter list matches KategorijeSoba_Snimi name for name and type for type. The
        ''' Action is the only thing that separates the two on the wire, so a call sent to the wrong
        ''' method would still serialize cleanly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/TipoviSoba_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/TipoviSoba_SnimiResponse")>  _
        Function TipoviSoba_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As String, ByVal NAZIV As String, ByVal NAZIV2 As String, ByVal OPIS As String, ByVal OPIS2 As String, ByVal AKTIVNO As Short, ByVal OBJEKATID As String) As String
        
        ''' <summary>
        ''' Takes only FirmaID. The result is a DataSet whose layout is set by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/KategorijeSoba_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/KategorijeSoba_PopulateGridResponse")>  _
        Function KategorijeSoba_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' String ID, matching the key type of KategorijeSoba_Snimi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/KategorijeSoba_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/KategorijeSoba_BrisiResponse")>  _
        Function KategorijeSoba_Brisi(ByVal FirmaID As String, ByVal ID As String) As String
        
        ''' <summary>
        ''' The OBJEKATID element name is uppercase here, while other operations spell it ObjekatID.
        ''' Element names are case-sensitive in XML, so each spelling must stay as it is.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/KategorijeSoba_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/KategorijeSoba_SnimiResponse")>  _
        Function KategorijeSoba_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As String, ByVal NAZIV As String, ByVal NAZIV2 As String, ByVal OPIS As String, ByVal OPIS2 As String, ByVal AKTIVNO As Short, ByVal OBJEKATID As String) As String
        
        ''' <summary>
        ''' Adds an ObjekatID string to the FirmaID, narrowing the request beyond the
        ''' single-argument PopulateGrid operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Sobe_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Sobe_PopulateGridResponse")>  _
        Function Sobe_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SobaID is an Integer, unlike the String IDs of the three groups above. Callers holding a
        ''' grid value must convert it before the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Sobe_LoadSingle", ReplyAction:="http://tempuri.org/ICloudHotel/Sobe_LoadSingleResponse")>  _
        Function Sobe_LoadSingle(ByVal FirmaID As String, ByVal SobaID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer ID, consistent with Sobe_LoadSingle.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Sobe_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Sobe_BrisiResponse")>  _
        Function Sobe_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' sMessage is ByRef, so it is an in/out message part. The caller's current value goes out
        ''' in the request, and the service's value overwrites the variable when the reply arrives.
        ''' The Integer return and the message come back together in that single reply. Kapacitet,
        ''' Pomocni and Etaza are Integer, and Aktivno is Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Sobe_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Sobe_SnimiResponse")>  _
        Function Sobe_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ObjekatID As String, ByVal ID As Integer, ByVal Broj As String, ByVal Tip As String, ByVal Kat As String, ByVal Kapacitet As Integer, ByVal Pomocni As Integer, ByVal Etaza As Integer, ByVal Aktivno As Short, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' The first parameter is named Firma, not FirmaID, so this request carries an element
        ''' named Firma. gHotel_ObjekatID and sFilter likewise go on the wire under those exact
        ''' names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Events_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Events_PopulateGridResponse")>  _
        Function Events_PopulateGrid(ByVal Firma As String, ByVal gHotel_ObjekatID As String, ByVal sFilter As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes only FirmaID and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Rates_PopulateGridTipKat", ReplyAction:="http://tempuri.org/ICloudHotel/Rates_PopulateGridTipKatResponse")>  _
        Function Rates_PopulateGridTipKat(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Tip, Kat and Sklad are all Strings here. Several other operations take a warehouse-style
        ''' key as Integer, so the caller must send the string form for this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Rates_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Rates_PopulateGridResponse")>  _
        Function Rates_PopulateGrid(ByVal FirmaID As String, ByVal Tip As String, ByVal Kat As String, ByVal Sklad As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Skladiste is a Short in this operation, but a String in Resources_PopulateGV and
        ''' Resources_PopulatePG_Po_TipKat_OverBooking. A caller reusing one variable across these
        ''' needs an explicit conversion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Complexi_PopulateGridArtikal", ReplyAction:="http://tempuri.org/ICloudHotel/Complexi_PopulateGridArtikalResponse")>  _
        Function Complexi_PopulateGridArtikal(ByVal FirmaID As String, ByVal Skladiste As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' Objekat and Artikal are String filters, and sMessage returns in the reply alongside the
        ''' DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Complexi_PopulateGridArtikal2", ReplyAction:="http://tempuri.org/ICloudHotel/Complexi_PopulateGridArtikal2Response")>  _
        Function Complexi_PopulateGridArtikal2(ByVal FirmaID As String, ByVal Objekat As String, ByVal Artikal As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Filters by FirmaID and an ObjekatID string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Safe_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Safe_PopulateGridResponse")>  _
        Function Safe_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SafID is an Integer key and the reply is a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Safe_LoadSingle", ReplyAction:="http://tempuri.org/ICloudHotel/Safe_LoadSingleResponse")>  _
        Function Safe_LoadSingle(ByVal FirmaID As String, ByVal SafID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Same parameters as Safe_LoadSingle. Only the Action decides which of the two results the
        ''' service returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Safe_Print", ReplyAction:="http://tempuri.org/ICloudHotel/Safe_PrintResponse")>  _
        Function Safe_Print(ByVal FirmaID As String, ByVal SafID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer SafID, and the String return is the only outcome channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Safe_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Safe_BrisiResponse")>  _
        Function Safe_Brisi(ByVal FirmaID As String, ByVal SafID As Integer) As String
        
        ''' <summary>
        ''' Photo is a byte array, so it travels base64-encoded in the XML body at about four thirds
        ''' of its size. A 300,000-byte image becomes roughly 400,000 characters, which is beyond
        ''' WCF's default 65,536-byte maxReceivedMessageSize unless the binding raises it. DatumIn
        ''' and DatumOut are Date value types, so passing Nothing sends the minimum DateTime, not an
        ''' empty field.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Safe_Save", ReplyAction:="http://tempuri.org/ICloudHotel/Safe_SaveResponse")>  _
        Function Safe_Save(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal ObjekatID As String, ByVal DatumIn As Date, ByVal UserIn As String, ByVal OpisIn As String, ByVal DatumOut As Date, ByVal UserOut As String, ByVal OpisOut As String, ByVal Photo() As Byte, ByVal Slika As String, ByVal PartnerID As String, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Datum is a single Date and Jezik a String. Posiljalac is a String here, but
        ''' FrontDesk_PromjenaSobe has an Integer PosiljalacID under a different element name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGridResponse")>  _
        Function Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Jezik As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SOB_ID is an Integer key, and the element name keeps its uppercase and underscore.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFields", ReplyAction:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFieldsResponse")>  _
        Function Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFields(ByVal FirmaID As String, ByVal SOB_ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes three Integer statuses, three String descriptions and three Guids, in the
        ''' repeating HC, MT, PO order. Arguments of the same type can be swapped by position
        ''' without any compile error, so named arguments are the reliable way to call it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvrdjeno_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvrdjeno_SnimiResponse")>  _
        Function Cleaning_Maintenance_Poruke_Nepotvrdjeno_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal HCStatus As Integer, ByVal MTStatus As Integer, ByVal POStatus As Integer, ByVal HCOpis As String, ByVal MTOpis As String, ByVal POOpis As String, ByVal HCUserID As System.Guid, ByVal MTUserID As System.Guid, ByVal POUserID As System.Guid) As String
        
        ''' <summary>
        ''' The prefix of this Action is spelled differently from the three operations above. The
        ''' service dispatches on the exact string, so it must be kept as written, not aligned with
        ''' its neighbours.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa", ReplyAction:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusaResponse")>  _
        Function Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal newStatus As Integer, ByVal SobaID As Integer) As String
        
        ''' <summary>
        ''' OdDatum and DoDatum are sent as two separate Date elements. The contract imposes no
        ''' ordering between them, and sMessage returns with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Arrival_Departure_Dnevnik_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Arrival_Departure_Dnevnik_PopulateGridResponse")>  _
        Function Arrival_Departure_Dnevnik_PopulateGrid(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal ObjekatID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes FirmaID only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Historija_PopulateGCGosti", ReplyAction:="http://tempuri.org/ICloudHotel/Historija_PopulateGCGostiResponse")>  _
        Function Historija_PopulateGCGosti(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' PartnerID is a String key, sent with ObjekatID to scope the returned DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Historija_PopulateCGHistory", ReplyAction:="http://tempuri.org/ICloudHotel/Historija_PopulateCGHistoryResponse")>  _
        Function Historija_PopulateCGHistory(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal PartnerID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Signature identical to Historija_PopulateGCGosti. The two are distinct only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Folio_PopulateGCGosti", ReplyAction:="http://tempuri.org/ICloudHotel/Folio_PopulateGCGostiResponse")>  _
        Function Folio_PopulateGCGosti(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String rather than a DataSet. Vrsta is an Integer here, while Folio_SaldoKonta
        ''' takes Vrsta as a Short.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Folio_PopulateFolio", ReplyAction:="http://tempuri.org/ICloudHotel/Folio_PopulateFolioResponse")>  _
        Function Folio_PopulateFolio(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Vrsta As Integer, ByVal PartnerID As String, ByVal PartnerNaziv As String) As String
        
        ''' <summary>
        ''' The parameter list is identical to Blagajna_PopulateGrid, and POSS_ID is an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/ExtraPrint_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/ExtraPrint_PopulateGridResponse")>  _
        Function ExtraPrint_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Jezik As String, ByVal POSS_ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Knjizeno is an Integer rather than a Boolean, so any numeric value is accepted by the
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/ExOffice_PopulateZag", ReplyAction:="http://tempuri.org/ICloudHotel/ExOffice_PopulateZagResponse")>  _
        Function ExOffice_PopulateZag(ByVal FirmaID As String, ByVal Knjizeno As Integer, ByVal ObjekatID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' ZagID is an Integer key, and sMessage returns alongside the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/ExOffice_PopulateSta", ReplyAction:="http://tempuri.org/ICloudHotel/ExOffice_PopulateStaResponse")>  _
        Function ExOffice_PopulateSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Of the four Resources_PopulatePG operations, this is the only one with the extra Boolean
        ''' SamoBoravci, placed just before sMessage. Positional calls must account for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_Sobama", ReplyAction:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_SobamaResponse")>  _
        Function Resources_PopulatePG_Po_Sobama(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByVal SamoBoravci As Boolean, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Same as the Po_Sobama variant minus SamoBoravci. bSve, MyTip and MyKat keep those names
        ''' on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_TipKat", ReplyAction:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_TipKatResponse")>  _
        Function Resources_PopulatePG_Po_TipKat(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Parameters match Resources_PopulatePG_Po_TipKat exactly, and only the Action differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_Sobama_OverBooking", ReplyAction:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_Sobama_OverBookingResponse")>  _
        Function Resources_PopulatePG_Po_Sobama_OverBooking(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The second parameter is Skladiste where its three siblings have ObjekatID, so the
        ''' request element differs even though both are Strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_TipKat_OverBooking", ReplyAction:="http://tempuri.org/ICloudHotel/Resources_PopulatePG_Po_TipKat_OverBookingResponse")>  _
        Function Resources_PopulatePG_Po_TipKat_OverBooking(ByVal FirmaID As String, ByVal Skladiste As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Skladiste is a String here, in contrast with the Short of Complexi_PopulateGridArtikal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Resources_PopulateGV", ReplyAction:="http://tempuri.org/ICloudHotel/Resources_PopulateGVResponse")>  _
        Function Resources_PopulateGV(ByVal FirmaID As String, ByVal Skladiste As String, ByVal Tip As String, ByVal Kat As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Artikal1 is a String element name, distinct from Artikal in
        ''' Complexi_PopulateGridArtikal2.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Resources_PopulateGVStruktura", ReplyAction:="http://tempuri.org/ICloudHotel/Resources_PopulateGVStrukturaResponse")>  _
        Function Resources_PopulateGVStruktura(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Artikal1 As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes FirmaID and ObjekatID and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_PopulateRepositorySobe", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_PopulateRepositorySobeResponse")>  _
        Function Posjete_PopulateRepositorySobe(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Jezik is a Short in this operation but a String almost everywhere else. The caller must
        ''' pass the numeric form here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_PopulateRepositoryTipKat", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_PopulateRepositoryTipKatResponse")>  _
        Function Posjete_PopulateRepositoryTipKat(ByVal FirmaID As String, ByVal Jezik As Short) As System.Data.DataSet
        
        ''' <summary>
        ''' SkladID is an Integer and Jezik a String, and sMessage comes back with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_PopulateRepositoryUsluge", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_PopulateRepositoryUslugeResponse")>  _
        Function Posjete_PopulateRepositoryUsluge(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Carries two ByRef strings, ExtraStr and sMessage. Both are sent with their current
        ''' values and replaced from the reply, so one call yields three results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_LoadFields", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_LoadFieldsResponse")>  _
        Function Posjete_LoadFields(ByVal FirmaID As String, ByVal POSS_ID As Integer, ByRef ExtraStr As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String, with sMessage as a separate channel for status text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_GetExtraUsluge", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_GetExtraUslugeResponse")>  _
        Function Posjete_GetExtraUsluge(ByVal FirmaID As String, ByVal POSS_ID As Integer, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' The result is typed as a String, not a number, so callers get it exactly as the service
        ''' formats it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_getNextBroj", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_getNextBrojResponse")>  _
        Function Posjete_getNextBroj(ByVal FirmaID As String, ByVal ObjekatID As String, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Returns a Decimal, which WCF serializes as xs:decimal. Amounts therefore keep exact
        ''' decimal digits, without the rounding a Double would bring.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_getSaldo", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_getSaldoResponse")>  _
        Function Posjete_getSaldo(ByVal FirmaID As String, ByVal PartnerID As String, ByRef sMessage As String) As Decimal
        
        ''' <summary>
        ''' Integer ID, and the String return is the only outcome channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Events_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Events_BrisiResponse")>  _
        Function Events_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Boja is sent as a plain Integer. The Integer return has no accompanying sMessage, unlike
        ''' Sobe_Snimi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Events_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Events_SnimiResponse")>  _
        Function Events_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal ObjekatID As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Napomena As String, ByVal Aktivno As Short, ByVal Boja As Integer) As Integer
        
        ''' <summary>
        ''' The whole DataSet is serialized with its schema and row states. Calling AcceptChanges on
        ''' it before the call sends every row as unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_SnimiResponse")>  _
        Function Posjete_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Takes eleven parameters. FirmaID and tmpFirmaID are separate Strings and must not be
        ''' confused. tmpGrupaID is an Integer while tmpTipID and tmpKatID are Strings, and the two
        ''' tolMjeseci values are plain Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateSC", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateSCResponse")>  _
        Function FrontDesk_PopulateSC(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal SetDate As Date, ByVal tmpTipID As String, ByVal tmpKatID As String, ByVal tmpFirmaID As String, ByVal tmpGrupaID As Integer, ByVal isUnAssigned As Boolean, ByVal tolMjeseci_Prije As Integer, ByVal tolMjeseci_Poslje As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Jezik is a String here, and the operation returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateTipKat", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateTipKatResponse")>  _
        Function FrontDesk_PopulateTipKat(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no ObjekatID, only FirmaID and Jezik.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateFirme", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateFirmeResponse")>  _
        Function FrontDesk_PopulateFirme(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes ObjekatID and Jezik, and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateGrupe", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_PopulateGrupeResponse")>  _
        Function FrontDesk_PopulateGrupe(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String) As System.Data.DataSet
        
        ''' <summary>
        ''' The key element is spelled PossID here, not POSS_ID as in most operations, so the
        ''' request uses that exact name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_VauchersPrint", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_VauchersPrintResponse")>  _
        Function FrontDesk_VauchersPrint(ByVal FirmaID As String, ByVal PossID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes two Integers, CurrValue and PosiljalacID. The Integer return and sMessage arrive
        ''' in the same reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_PromjenaSobe", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_PromjenaSobeResponse")>  _
        Function FrontDesk_PromjenaSobe(ByVal FirmaID As String, ByVal CurrValue As Integer, ByVal PosiljalacID As Integer, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Takes an Integer PossID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_GetPartnerMain", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_GetPartnerMainResponse")>  _
        Function FrontDesk_GetPartnerMain(ByVal FirmaID As String, ByVal PossID As Integer) As String
        
        ''' <summary>
        ''' TimeEnd is a String, not a Date, so the contract fixes no time format. The text is
        ''' passed through exactly as the caller builds it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutGost", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutGostResponse")>  _
        Function FrontDesk_CheckoutGost(ByVal FirmaID As String, ByVal PossID As Integer, ByVal TimeEnd As String) As String
        
        ''' <summary>
        ''' Same TimeEnd convention, keyed by an Integer TekucaSobaID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutSoba", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutSobaResponse")>  _
        Function FrontDesk_CheckoutSoba(ByVal FirmaID As String, ByVal TekucaSobaID As Integer, ByVal TimeEnd As String) As String
        
        ''' <summary>
        ''' Keyed by a String TekucaFirmaID, unlike the Integer keys of the other three Checkout
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutFirma", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutFirmaResponse")>  _
        Function FrontDesk_CheckoutFirma(ByVal FirmaID As String, ByVal TekucaFirmaID As String, ByVal TimeEnd As String) As String
        
        ''' <summary>
        ''' Keyed by an Integer TekucaGrupaID. Of the four Checkout operations, all share TimeEnd as
        ''' their last argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutGrupa", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_CheckoutGrupaResponse")>  _
        Function FrontDesk_CheckoutGrupa(ByVal FirmaID As String, ByVal TekucaGrupaID As Integer, ByVal TimeEnd As String) As String
        
        ''' <summary>
        ''' The key is POSE_ID, not POSS_ID. The DataSet travels with its schema, and the Integer
        ''' return and sMessage come back together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/ExtraUsluge_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/ExtraUsluge_SnimiResponse")>  _
        Function ExtraUsluge_Snimi(ByVal FirmaID As String, ByVal POSE_ID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' SkladID is an Integer here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Rates_PopulateCBOUsluge", ReplyAction:="http://tempuri.org/ICloudHotel/Rates_PopulateCBOUslugeResponse")>  _
        Function Rates_PopulateCBOUsluge(ByVal FirmaID As String, ByVal SkladID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer ID, returning a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Rates_LoadFields", ReplyAction:="http://tempuri.org/ICloudHotel/Rates_LoadFieldsResponse")>  _
        Function Rates_LoadFields(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer ID, and the String return is the only outcome channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Rates_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Rates_BrisiResponse")>  _
        Function Rates_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Aktivno is a Boolean here, while the Objekti, Sobe and Events operations use a Short for
        ''' a parameter of that name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Rates_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Rates_SnimiResponse")>  _
        Function Rates_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal Tip As String, ByVal Kat As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Aktivno As Boolean) As Integer
        
        ''' <summary>
        ''' Integer ID, returning a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Complexi_LoadFields", ReplyAction:="http://tempuri.org/ICloudHotel/Complexi_LoadFieldsResponse")>  _
        Function Complexi_LoadFields(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Integer ID, and the String return is the only outcome channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Complexi_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Complexi_BrisiResponse")>  _
        Function Complexi_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' Cijena and Kol are Decimal and keep exact digits. uCijeni, Aktivno and Vaucher are three
        ''' adjacent Booleans, which a positional call can transpose silently, so named arguments
        ''' are the reliable way to call it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Complexi_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Complexi_SnimiResponse")>  _
        Function Complexi_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal ObjekatID As String, ByVal DobavljacID As String, ByVal Sifra1 As String, ByVal Sifra2 As String, ByVal Cijena As Decimal, ByVal Freq As Integer, ByVal uCijeni As Boolean, ByVal Kol As Decimal, ByVal Aktivno As Boolean, ByVal Vaucher As Boolean) As Integer
        
        ''' <summary>
        ''' Has no sMessage, so only the DataSet comes back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Statistika", ReplyAction:="http://tempuri.org/ICloudHotel/StatistikaResponse")>  _
        Function Statistika(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes FirmaID and ObjekatID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/ExtraUsluge_PopulateRepPosjete", ReplyAction:="http://tempuri.org/ICloudHotel/ExtraUsluge_PopulateRepPosjeteResponse")>  _
        Function ExtraUsluge_PopulateRepPosjete(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes the same POSE_ID key name as ExtraUsluge_Snimi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/ExtraUsluge_Load", ReplyAction:="http://tempuri.org/ICloudHotel/ExtraUsluge_LoadResponse")>  _
        Function ExtraUsluge_Load(ByVal FirmaID As String, ByVal POSE_ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes POSE_ID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/ExtraUsluge_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/ExtraUsluge_BrisiResponse")>  _
        Function ExtraUsluge_Brisi(ByVal FirmaID As String, ByVal POSE_ID As Integer) As String
        
        ''' <summary>
        ''' Its signature matches ExtraPrint_PopulateGrid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Blagajna_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Blagajna_PopulateGridResponse")>  _
        Function Blagajna_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Jezik As String, ByVal POSS_ID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes FirmaID only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Blagajna_PopulateRepositoryNacinPlacanja", ReplyAction:="http://tempuri.org/ICloudHotel/Blagajna_PopulateRepositoryNacinPlacanjaResponse")>  _
        Function Blagajna_PopulateRepositoryNacinPlacanja(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' B_ID is an Integer key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Blagajna_Load", ReplyAction:="http://tempuri.org/ICloudHotel/Blagajna_LoadResponse")>  _
        Function Blagajna_Load(ByVal FirmaID As String, ByVal B_ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes B_ID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Blagajna_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Blagajna_BrisiResponse")>  _
        Function Blagajna_Brisi(ByVal FirmaID As String, ByVal B_ID As Integer) As String
        
        ''' <summary>
        ''' Unlike most Snimi operations there is no isNew flag, so only B_ID and the DataSet reach
        ''' the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Blagajna_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Blagajna_SnimiResponse")>  _
        Function Blagajna_Snimi(ByVal FirmaID As String, ByVal B_ID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' POSS_ID and VrstaID are Integers, and Datum and DoDatum are separate Dates.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_PopulateGridResponse")>  _
        Function Zurnal_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal POSS_ID As Integer, ByVal VrstaID As Integer, ByVal Datum As Date, ByVal DoDatum As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Sklad is an Integer and the result a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_KreirajZaDan", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_KreirajZaDanResponse")>  _
        Function Zurnal_KreirajZaDan(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Sklad As Integer) As String
        
        ''' <summary>
        ''' cZ is a clsZurnal instance, serialized by WCF. Adding, renaming or removing its
        ''' serialized members changes this request body, and the service's copy of the type must
        ''' agree.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_SnimiResponse")>  _
        Function Zurnal_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal cZ As clsZurnal, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Z_ID is an Integer key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_Load", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_LoadResponse")>  _
        Function Zurnal_Load(ByVal FirmaID As String, ByVal Z_ID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes Z_ID and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_BrisiResponse")>  _
        Function Zurnal_Brisi(ByVal FirmaID As String, ByVal Z_ID As Integer) As String
        
        ''' <summary>
        ''' SourceID is an Integer, and the DataSet and sMessage return in the same reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_Print", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_PrintResponse")>  _
        Function Zurnal_Print(ByVal FirmaID As String, ByVal Datum As Date, ByVal ObjekatID As String, ByVal SourceID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' VN and Nalog are Strings and DatNalog a Date. PovratNaloga_Execute uses the uppercase
        ''' VN, NALOG and DATNALOG instead, which are different element names.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_Knjizi", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_KnjiziResponse")>  _
        Function Zurnal_Knjizi(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Sklad As Integer, ByVal SkladMini As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As String
        
        ''' <summary>
        ''' Takes two Integer keys and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_PromjeniStatusFaktura", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_PromjeniStatusFakturaResponse")>  _
        Function Zurnal_PromjeniStatusFaktura(ByVal FirmaID As String, ByVal ZID As Integer, ByVal FakturaID As Integer) As String
        
        ''' <summary>
        ''' MasterID is an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Master_PopulateGrid", ReplyAction:="http://tempuri.org/ICloudHotel/Master_PopulateGridResponse")>  _
        Function Master_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal MasterID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes GrupaID and MasterID, both Integers, after ObjekatID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Master_LoadFields", ReplyAction:="http://tempuri.org/ICloudHotel/Master_LoadFieldsResponse")>  _
        Function Master_LoadFields(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal GrupaID As Integer, ByVal MasterID As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' ChildSobeIDS packs several keys into one String. The contract fixes only that it is
        ''' text, not how the keys are separated.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Master_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/Master_SnimiResponse")>  _
        Function Master_Snimi(ByVal FirmaID As String, ByVal MasterID As Integer, ByVal ChildSobeIDS As String) As String
        
        ''' <summary>
        ''' Godina is an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/PovratNaloga_PopulateLV", ReplyAction:="http://tempuri.org/ICloudHotel/PovratNaloga_PopulateLVResponse")>  _
        Function PovratNaloga_PopulateLV(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes uppercase element names, unlike Zurnal_Knjizi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/PovratNaloga_Execute", ReplyAction:="http://tempuri.org/ICloudHotel/PovratNaloga_ExecuteResponse")>  _
        Function PovratNaloga_Execute(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date) As String
        
        ''' <summary>
        ''' Takes ObjekatID and a ByRef sMessage.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Fakture_PopulateGridSource", ReplyAction:="http://tempuri.org/ICloudHotel/Fakture_PopulateGridSourceResponse")>  _
        Function Fakture_PopulateGridSource(ByVal FirmaID As String, ByVal ObjekatID As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes sixteen parameters, two of which are DataSets, StaDS and NPDS. Both are serialized
        ''' with their schemas in one request, so message size grows with both. VS, VD and Knjiga
        ''' are Shorts, and the long-named last-but-one parameter is a plain Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Fakture_NovaFaktura", ReplyAction:="http://tempuri.org/ICloudHotel/Fakture_NovaFakturaResponse")>  _
        Function Fakture_NovaFaktura(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal SkladID As Integer, ByVal SkladMiniID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal ObrJed As String, ByVal StaDS As System.Data.DataSet, ByVal NPDS As System.Data.DataSet, ByVal Kupac As String, ByVal KontoPar As String, ByVal Primalac As String, ByVal DPO As Date, ByVal Knjiga As Short, ByVal FakPopust_MinusJedanPosebnoKnjizenje As Integer, ByRef sMessage As String) As Integer
        
        ''' <summary>
        ''' Kartica and Blagajna are ByRef Decimals filled from the reply, next to the String
        ''' return, so one call yields three values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Fakture_GetSaldo", ReplyAction:="http://tempuri.org/ICloudHotel/Fakture_GetSaldoResponse")>  _
        Function Fakture_GetSaldo(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Kupac As String, ByVal POSS_ID As Integer, ByRef Kartica As Decimal, ByRef Blagajna As Decimal) As String
        
        ''' <summary>
        ''' MojeSkladID is an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/POS_PopulateGid", ReplyAction:="http://tempuri.org/ICloudHotel/POS_PopulateGidResponse")>  _
        Function POS_PopulateGid(ByVal FirmaID As String, ByVal MojeSkladID As Integer, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a Short rather than a Boolean, so callers compare numbers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Fakture_DaLiJeChildHotelBezZurnal", ReplyAction:="http://tempuri.org/ICloudHotel/Fakture_DaLiJeChildHotelBezZurnalResponse")>  _
        Function Fakture_DaLiJeChildHotelBezZurnal(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ObjekatID As String, ByRef sMessage As String) As Short
        
        ''' <summary>
        ''' Sifra and MPC are ByRef, so the code and the Decimal arrive in the reply alongside the
        ''' String result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_GetTipKatCijena", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_GetTipKatCijenaResponse")>  _
        Function FrontDesk_GetTipKatCijena(ByVal FirmaID As String, ByVal Sklad As Integer, ByVal Tip As String, ByVal Kat As String, ByRef Sifra As String, ByRef MPC As Decimal) As String
        
        ''' <summary>
        ''' ObjekatID is an Integer in this operation, while nearly all others send it as a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve", ReplyAction:="http://tempuri.org/ICloudHotel/Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSveResponse")>  _
        Function Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve(ByVal FirmaID As String, ByVal ObjekatID As Integer, ByVal myPosiljalac As String, ByVal newStatus As Integer) As String
        
        ''' <summary>
        ''' Same shape as Master_Snimi, with an Integer FromID and a packed String of keys.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/CopyRez_Snimi", ReplyAction:="http://tempuri.org/ICloudHotel/CopyRez_SnimiResponse")>  _
        Function CopyRez_Snimi(ByVal FirmaID As String, ByVal FromID As Integer, ByVal ChildSobeIDS As String) As String
        
        ''' <summary>
        ''' Integer ID, and the String return is the only outcome channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Posjete_Brisi", ReplyAction:="http://tempuri.org/ICloudHotel/Posjete_BrisiResponse")>  _
        Function Posjete_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String
        
        ''' <summary>
        ''' FirmaID and Firma_ID are distinct String elements. Vrsta is a Short, and GrupaID and
        ''' SobaID are Integers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Folio_SaldoKonta", ReplyAction:="http://tempuri.org/ICloudHotel/Folio_SaldoKontaResponse")>  _
        Function Folio_SaldoKonta(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Vrsta As Short, ByVal GostID As String, ByVal GrupaID As Integer, ByVal Firma_ID As String, ByVal AgencijaID As String, ByVal SobaID As Integer) As String
        
        ''' <summary>
        ''' Takes a single Integer POSS_ID. PromjeniUStatusFakturaSVI is the variant that takes many
        ''' keys as one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/PromjeniUStatusFaktura", ReplyAction:="http://tempuri.org/ICloudHotel/PromjeniUStatusFakturaResponse")>  _
        Function PromjeniUStatusFaktura(ByVal FirmaID As String, ByVal POSS_ID As Integer) As String
        
        ''' <summary>
        ''' Takes a single POSS_ID, paired with the SVI variant below that takes many.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/PromjeniUStatusOdjava", ReplyAction:="http://tempuri.org/ICloudHotel/PromjeniUStatusOdjavaResponse")>  _
        Function PromjeniUStatusOdjava(ByVal FirmaID As String, ByVal POSS_ID As Integer) As String
        
        ''' <summary>
        ''' Godina is an Integer and Jezik a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Dnevnik_KnjigaPrijavaReport", ReplyAction:="http://tempuri.org/ICloudHotel/Dnevnik_KnjigaPrijavaReportResponse")>  _
        Function Dnevnik_KnjigaPrijavaReport(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Returns a String with sMessage as a second channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FrontDesk_DnevniIzvjestaj", ReplyAction:="http://tempuri.org/ICloudHotel/FrontDesk_DnevniIzvjestajResponse")>  _
        Function FrontDesk_DnevniIzvjestaj(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByRef sMessage As String) As String
        
        ''' <summary>
        ''' Takes FirmaID only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/PosjeteSingleBrowse", ReplyAction:="http://tempuri.org/ICloudHotel/PosjeteSingleBrowseResponse")>  _
        Function PosjeteSingleBrowse(ByVal FirmaID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Vrsta is a Short, and the two Dates bound the request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Izvjestaj_PoNacionalnosti", ReplyAction:="http://tempuri.org/ICloudHotel/Izvjestaj_PoNacionalnostiResponse")>  _
        Function Izvjestaj_PoNacionalnosti(ByVal FirmaID As String, ByVal Vrsta As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes two Integers and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_PromjeniGrupu", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_PromjeniGrupuResponse")>  _
        Function Zurnal_PromjeniGrupu(ByVal FirmaID As String, ByVal ZID As Integer, ByVal GrupaID As Integer) As String
        
        ''' <summary>
        ''' The method name and Action contain a non-ASCII letter. The service must match that exact
        ''' Unicode spelling for dispatch, and ZIDs packs several keys into one String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Zurnal_PromjeniStatusVišeFaktura", ReplyAction:="http://tempuri.org/ICloudHotel/Zurnal_PromjeniStatusVišeFakturaResponse")>  _
        Function Zurnal_PromjeniStatusVišeFaktura(ByVal FirmaID As String, ByVal ZIDs As String, ByVal FakturaID As Integer) As String
        
        ''' <summary>
        ''' POSS_IDs is a String that carries many keys, unlike the Integer of
        ''' PromjeniUStatusFaktura.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/PromjeniUStatusFakturaSVI", ReplyAction:="http://tempuri.org/ICloudHotel/PromjeniUStatusFakturaSVIResponse")>  _
        Function PromjeniUStatusFakturaSVI(ByVal FirmaID As String, ByVal POSS_IDs As String) As String
        
        ''' <summary>
        ''' This is the multi-key counterpart of PromjeniUStatusOdjava, with the same String
        ''' convention.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/PromjeniUStatusOdjavaSVI", ReplyAction:="http://tempuri.org/ICloudHotel/PromjeniUStatusOdjavaSVIResponse")>  _
        Function PromjeniUStatusOdjavaSVI(ByVal FirmaID As String, ByVal POSS_IDs As String) As String
        
        ''' <summary>
        ''' Takes a date range plus a Short Vrsta, and sMessage returns with the DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Dnevnik_KnjigaGostijuReport", ReplyAction:="http://tempuri.org/ICloudHotel/Dnevnik_KnjigaGostijuReportResponse")>  _
        Function Dnevnik_KnjigaGostijuReport(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Jezik is a String here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FP_PopulateGridDnevnik", ReplyAction:="http://tempuri.org/ICloudHotel/FP_PopulateGridDnevnikResponse")>  _
        Function FP_PopulateGridDnevnik(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String) As System.Data.DataSet
        
        ''' <summary>
        ''' SkladID is a String in this operation, though most others type it as an Integer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FP_PopulateGridFakture", ReplyAction:="http://tempuri.org/ICloudHotel/FP_PopulateGridFaktureResponse")>  _
        Function FP_PopulateGridFakture(ByVal FirmaID As String, ByVal SkladID As String) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes two Integer keys and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/FP_Povezi", ReplyAction:="http://tempuri.org/ICloudHotel/FP_PoveziResponse")>  _
        Function FP_Povezi(ByVal FirmaID As String, ByVal POSS_ID As Integer, ByVal FakturaID As Integer) As String
        
        ''' <summary>
        ''' Takes FirmaID only and returns a DataSet.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudHotel/Boravci_Browse", ReplyAction:="http://tempuri.org/ICloudHotel/Boravci_BrowseResponse")>  _
        Function Boravci_Browse(ByVal FirmaID As String) As System.Data.DataSet
        
    End Interface
    
End Namespace
