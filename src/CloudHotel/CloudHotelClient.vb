' Forwards every operation of the ICloudHotel service contract to a remote service through a
' client channel, one method per operation. Each method hands its arguments, in declared order, to
' the channel and returns the reply unchanged, so no data is checked, cached or transformed here.
' All methods share the single channel that the base class owns, so one client instance carries
' every call made through it. DataSets, strings, numbers and ByRef values travel as message parts,
' and any failure on the wire reaches the caller as an exception.
Namespace CloudHotel
    
    ''' <summary>
    ''' The Implements clause binds each method to a contract member by name and signature, so
    ''' changing a parameter type, order or ByRef here without changing ICloudHotel stops the class
    ''' compiling. DebuggerStepThrough makes the debugger step over these methods, so stepping into
    ''' a call lands in neither this class nor the wire code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CloudHotelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudHotel.ICloudHotel)
        Implements LineWin.CloudHotel.ICloudHotel
        
        ''' <summary>
        ''' Uses the client endpoint that the application configuration declares for this contract;
        ''' ClientBase throws InvalidOperationException when it finds none, or more than one without
        ''' a name to choose.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the configured client endpoint whose name matches, taking binding, address and
        ''' behaviors from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors of the named configured endpoint but sends to the given
        ''' address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress object can also carry identity and
        ''' address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reads nothing from configuration: binding and address come wholly from the caller, which
        ''' suits hosts that build the endpoint in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' MyBase.Channel is created and opened by ClientBase on first use and then reused by every
        ''' method below. The call blocks until the reply arrives or the binding's send timeout
        ''' expires. Nothing is caught here, so FaultException, CommunicationException and
        ''' TimeoutException reach the caller as thrown. After a communication failure the channel
        ''' may be faulted, and later calls on the same client then fail until a new client is
        ''' built.
        ''' </summary>
        Public Function GetHotelDefaults(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.GetHotelDefaults
            Return MyBase.Channel.GetHotelDefaults(FirmaID, ObjekatID)
        End Function
        
        ''' <summary>
        ''' The returned DataSet is rebuilt from the reply message, so the caller works with its own
        ''' object and edits to it stay local until they are sent back through another operation.
        ''' </summary>
        Public Function Objekti_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Objekti_PopulateGrid
            Return MyBase.Channel.Objekti_PopulateGrid(FirmaID)
        End Function
        
        ''' <summary>
        ''' Twelve arguments go out purely by position, and several neighbouring ones share a type
        ''' (NAZIV and NAZIV2, the three Short values, _START, _END and _POVEZANA). Swapping two of
        ''' them still compiles but sends each value into the other's slot, so keep this order in
        ''' step with the contract.
        ''' </summary>
        Public Function Objekti_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As String, ByVal NAZIV As String, ByVal NAZIV2 As String, ByVal AKIVNO As Short, ByVal KONTO_SKLAD As Short, ByVal KONTO_MINI As Short, ByVal _START As String, ByVal _END As String, ByVal _POVEZANA As String, ByVal BEZZURNAL As Short) As String Implements LineWin.CloudHotel.ICloudHotel.Objekti_Snimi
            Return MyBase.Channel.Objekti_Snimi(FirmaID, isNew, ID, NAZIV, NAZIV2, AKIVNO, KONTO_SKLAD, KONTO_MINI, _START, _END, _POVEZANA, BEZZURNAL)
        End Function
        
        ''' <summary>
        ''' Keys for this group are Strings, whereas rooms, events, rates and most later groups take
        ''' Integer IDs, so a caller holding a grid value must convert it to the type the operation
        ''' expects.
        ''' </summary>
        Public Function Objekti_Brisi(ByVal FirmaID As String, ByVal ID As String) As String Implements LineWin.CloudHotel.ICloudHotel.Objekti_Brisi
            Return MyBase.Channel.Objekti_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Takes only the FirmaID, with no ObjekatID filter, unlike Sobe_PopulateGrid and
        ''' Safe_PopulateGrid.
        ''' </summary>
        Public Function TipoviSoba_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.TipoviSoba_PopulateGrid
            Return MyBase.Channel.TipoviSoba_PopulateGrid(FirmaID)
        End Function
        
        ''' <summary>
        ''' The String result is passed back untouched; its meaning rests with the service.
        ''' </summary>
        Public Function TipoviSoba_Brisi(ByVal FirmaID As String, ByVal ID As String) As String Implements LineWin.CloudHotel.ICloudHotel.TipoviSoba_Brisi
            Return MyBase.Channel.TipoviSoba_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' The parameter list is identical to KategorijeSoba_Snimi, so a call routed to the wrong
        ''' one of the two still compiles and reaches the other operation.
        ''' </summary>
        Public Function TipoviSoba_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As String, ByVal NAZIV As String, ByVal NAZIV2 As String, ByVal OPIS As String, ByVal OPIS2 As String, ByVal AKTIVNO As Short, ByVal OBJEKATID As String) As String Implements LineWin.CloudHotel.ICloudHotel.TipoviSoba_Snimi
            Return MyBase.Channel.TipoviSoba_Snimi(FirmaID, isNew, ID, NAZIV, NAZIV2, OPIS, OPIS2, AKTIVNO, OBJEKATID)
        End Function
        
        ''' <summary>
        ''' Same shape as TipoviSoba_PopulateGrid: one FirmaID argument and a DataSet reply.
        ''' </summary>
        Public Function KategorijeSoba_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.KategorijeSoba_PopulateGrid
            Return MyBase.Channel.KategorijeSoba_PopulateGrid(FirmaID)
        End Function
        
        ''' <summary>
        ''' Mirrors TipoviSoba_Brisi: String key in, String reply out.
        ''' </summary>
        Public Function KategorijeSoba_Brisi(ByVal FirmaID As String, ByVal ID As String) As String Implements LineWin.CloudHotel.ICloudHotel.KategorijeSoba_Brisi
            Return MyBase.Channel.KategorijeSoba_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' OBJEKATID is the last argument here but comes third in Sobe_Snimi, so values copied
        ''' between these calls must follow each signature's own order.
        ''' </summary>
        Public Function KategorijeSoba_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As String, ByVal NAZIV As String, ByVal NAZIV2 As String, ByVal OPIS As String, ByVal OPIS2 As String, ByVal AKTIVNO As Short, ByVal OBJEKATID As String) As String Implements LineWin.CloudHotel.ICloudHotel.KategorijeSoba_Snimi
            Return MyBase.Channel.KategorijeSoba_Snimi(FirmaID, isNew, ID, NAZIV, NAZIV2, OPIS, OPIS2, AKTIVNO, OBJEKATID)
        End Function
        
        ''' <summary>
        ''' Narrows by ObjekatID as well as FirmaID, so the two Strings must not be swapped; both
        ''' are plain Strings and the compiler cannot tell them apart.
        ''' </summary>
        Public Function Sobe_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Sobe_PopulateGrid
            Return MyBase.Channel.Sobe_PopulateGrid(FirmaID, ObjekatID)
        End Function
        
        ''' <summary>
        ''' SobaID is an Integer key, unlike the String keys of the object, type and category
        ''' groups.
        ''' </summary>
        Public Function Sobe_LoadSingle(ByVal FirmaID As String, ByVal SobaID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Sobe_LoadSingle
            Return MyBase.Channel.Sobe_LoadSingle(FirmaID, SobaID)
        End Function
        
        ''' <summary>
        ''' Integer ID, so it pairs with the Integer key used by Sobe_LoadSingle rather than the
        ''' String keys above.
        ''' </summary>
        Public Function Sobe_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Sobe_Brisi
            Return MyBase.Channel.Sobe_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Returns an Integer and also writes sMessage back from the reply, so the caller gets two
        ''' results. VB fills sMessage only when a variable or field is passed; with a literal or
        ''' other expression it passes a temporary, and that text is lost. ObjekatID comes before ID
        ''' here, unlike most save methods, where the ID follows isNew directly.
        ''' </summary>
        Public Function Sobe_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ObjekatID As String, ByVal ID As Integer, ByVal Broj As String, ByVal Tip As String, ByVal Kat As String, ByVal Kapacitet As Integer, ByVal Pomocni As Integer, ByVal Etaza As Integer, ByVal Aktivno As Short, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.Sobe_Snimi
            Return MyBase.Channel.Sobe_Snimi(FirmaID, isNew, ObjekatID, ID, Broj, Tip, Kat, Kapacitet, Pomocni, Etaza, Aktivno, sMessage)
        End Function
        
        ''' <summary>
        ''' The first parameter is named Firma rather than FirmaID but takes the same first slot.
        ''' sFilter goes out as given and is not escaped or checked on this side.
        ''' </summary>
        Public Function Events_PopulateGrid(ByVal Firma As String, ByVal gHotel_ObjekatID As String, ByVal sFilter As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Events_PopulateGrid
            Return MyBase.Channel.Events_PopulateGrid(Firma, gHotel_ObjekatID, sFilter, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes only FirmaID; the Tip and Kat values that Rates_PopulateGrid filters by are
        ''' separate Strings passed in by the caller.
        ''' </summary>
        Public Function Rates_PopulateGridTipKat(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Rates_PopulateGridTipKat
            Return MyBase.Channel.Rates_PopulateGridTipKat(FirmaID)
        End Function
        
        ''' <summary>
        ''' Tip, Kat and Sklad are three adjacent Strings, so a swap among them compiles and goes
        ''' unnoticed until the reply looks wrong.
        ''' </summary>
        Public Function Rates_PopulateGrid(ByVal FirmaID As String, ByVal Tip As String, ByVal Kat As String, ByVal Sklad As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Rates_PopulateGrid
            Return MyBase.Channel.Rates_PopulateGrid(FirmaID, Tip, Kat, Sklad, sMessage)
        End Function
        
        ''' <summary>
        ''' Skladiste is a Short here, while other operations pass a storage value as Integer
        ''' (SkladID) or String (Skladiste), so each call needs its own conversion.
        ''' </summary>
        Public Function Complexi_PopulateGridArtikal(ByVal FirmaID As String, ByVal Skladiste As Short) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Complexi_PopulateGridArtikal
            Return MyBase.Channel.Complexi_PopulateGridArtikal(FirmaID, Skladiste)
        End Function
        
        ''' <summary>
        ''' Objekat and Artikal are Strings; sMessage follows the same ByRef write-back rule as in
        ''' Sobe_Snimi.
        ''' </summary>
        Public Function Complexi_PopulateGridArtikal2(ByVal FirmaID As String, ByVal Objekat As String, ByVal Artikal As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Complexi_PopulateGridArtikal2
            Return MyBase.Channel.Complexi_PopulateGridArtikal2(FirmaID, Objekat, Artikal, sMessage)
        End Function
        
        ''' <summary>
        ''' Same argument pair as Sobe_PopulateGrid, FirmaID then ObjekatID.
        ''' </summary>
        Public Function Safe_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Safe_PopulateGrid
            Return MyBase.Channel.Safe_PopulateGrid(FirmaID, ObjekatID)
        End Function
        
        ''' <summary>
        ''' SafID is an Integer; Safe_Print and Safe_Brisi take the same pair of arguments.
        ''' </summary>
        Public Function Safe_LoadSingle(ByVal FirmaID As String, ByVal SafID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Safe_LoadSingle
            Return MyBase.Channel.Safe_LoadSingle(FirmaID, SafID)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet rather than a document, so any printing is done by the caller from
        ''' that data.
        ''' </summary>
        Public Function Safe_Print(ByVal FirmaID As String, ByVal SafID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Safe_Print
            Return MyBase.Channel.Safe_Print(FirmaID, SafID)
        End Function
        
        ''' <summary>
        ''' Same arguments as Safe_LoadSingle; the String reply is returned as received.
        ''' </summary>
        Public Function Safe_Brisi(ByVal FirmaID As String, ByVal SafID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Safe_Brisi
            Return MyBase.Channel.Safe_Brisi(FirmaID, SafID)
        End Function
        
        ''' <summary>
        ''' DatumIn and DatumOut are non-nullable Date values, so both are always sent; a variable
        ''' never assigned goes out as the VB default date. Photo travels inline as a byte array
        ''' inside the message, so a large image counts against the message size quotas of the
        ''' endpoint's binding and can be rejected before the service runs.
        ''' </summary>
        Public Function Safe_Save(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal ObjekatID As String, ByVal DatumIn As Date, ByVal UserIn As String, ByVal OpisIn As String, ByVal DatumOut As Date, ByVal UserOut As String, ByVal OpisOut As String, ByVal Photo() As Byte, ByVal Slika As String, ByVal PartnerID As String, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.Safe_Save
            Return MyBase.Channel.Safe_Save(FirmaID, isNew, ID, ObjekatID, DatumIn, UserIn, OpisIn, DatumOut, UserOut, OpisOut, Photo, Slika, PartnerID, sMessage)
        End Function
        
        ''' <summary>
        ''' Datum and Jezik are passed straight through; no time-of-day trimming or language check
        ''' happens here.
        ''' </summary>
        Public Function Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid
            Return MyBase.Channel.Cleaning_Maintenance_Poruke_Nepotvrdjeno_PopulateGrid(FirmaID, Posiljalac, ObjekatID, Datum, Jezik)
        End Function
        
        ''' <summary>
        ''' SOB_ID is an Integer; the reply DataSet is returned as is.
        ''' </summary>
        Public Function Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFields(ByVal FirmaID As String, ByVal SOB_ID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFields
            Return MyBase.Channel.Cleaning_Maintenance_Poruke_Nepotvrdjeno_LoadFields(FirmaID, SOB_ID)
        End Function
        
        ''' <summary>
        ''' The three status Integers, three description Strings and three Guid user IDs follow one
        ''' order within each block, and a swap inside a block compiles silently. Guid is a value
        ''' type, so each user ID always carries a value.
        ''' </summary>
        Public Function Cleaning_Maintenance_Poruke_Nepotvrdjeno_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal HCStatus As Integer, ByVal MTStatus As Integer, ByVal POStatus As Integer, ByVal HCOpis As String, ByVal MTOpis As String, ByVal POOpis As String, ByVal HCUserID As System.Guid, ByVal MTUserID As System.Guid, ByVal POUserID As System.Guid) As String Implements LineWin.CloudHotel.ICloudHotel.Cleaning_Maintenance_Poruke_Nepotvrdjeno_Snimi
            Return MyBase.Channel.Cleaning_Maintenance_Poruke_Nepotvrdjeno_Snimi(FirmaID, ID, HCStatus, MTStatus, POStatus, HCOpis, MTOpis, POOpis, HCUserID, MTUserID, POUserID)
        End Function
        
        ''' <summary>
        ''' The method name is spelled differently from the other Cleaning_Maintenance methods above
        ''' and must stay exactly as the contract member is named, or Implements no longer binds.
        ''' </summary>
        Public Function Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal newStatus As Integer, ByVal SobaID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa
            Return MyBase.Channel.Cleaning_Maintenance_Poruke_Nepotvdjeno_BrzaPromjenaStatusa(FirmaID, Posiljalac, newStatus, SobaID)
        End Function
        
        ''' <summary>
        ''' OdDatum and DoDatum are forwarded without any check that the first precedes the second;
        ''' a reversed range reaches the service exactly as given.
        ''' </summary>
        Public Function Arrival_Departure_Dnevnik_PopulateGrid(ByVal FirmaID As String, ByVal Posiljalac As String, ByVal ObjekatID As String, ByVal OdDatum As Date, ByVal DoDatum As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Arrival_Departure_Dnevnik_PopulateGrid
            Return MyBase.Channel.Arrival_Departure_Dnevnik_PopulateGrid(FirmaID, Posiljalac, ObjekatID, OdDatum, DoDatum, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' FirmaID is the only argument, as in Folio_PopulateGCGosti.
        ''' </summary>
        Public Function Historija_PopulateGCGosti(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Historija_PopulateGCGosti
            Return MyBase.Channel.Historija_PopulateGCGosti(FirmaID)
        End Function
        
        ''' <summary>
        ''' PartnerID comes last, after ObjekatID; all three arguments are Strings.
        ''' </summary>
        Public Function Historija_PopulateCGHistory(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal PartnerID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Historija_PopulateCGHistory
            Return MyBase.Channel.Historija_PopulateCGHistory(FirmaID, ObjekatID, PartnerID)
        End Function
        
        ''' <summary>
        ''' Same shape as Historija_PopulateGCGosti.
        ''' </summary>
        Public Function Folio_PopulateGCGosti(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Folio_PopulateGCGosti
            Return MyBase.Channel.Folio_PopulateGCGosti(FirmaID)
        End Function
        
        ''' <summary>
        ''' Unlike most populate methods, this one returns a String, not a DataSet. Vrsta is an
        ''' Integer here, while Folio_SaldoKonta takes a Short Vrsta.
        ''' </summary>
        Public Function Folio_PopulateFolio(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Vrsta As Integer, ByVal PartnerID As String, ByVal PartnerNaziv As String) As String Implements LineWin.CloudHotel.ICloudHotel.Folio_PopulateFolio
            Return MyBase.Channel.Folio_PopulateFolio(FirmaID, ObjekatID, Vrsta, PartnerID, PartnerNaziv)
        End Function
        
        ''' <summary>
        ''' POSS_ID comes after Jezik and before sMessage; Blagajna_PopulateGrid has exactly the
        ''' same parameter list.
        ''' </summary>
        Public Function ExtraPrint_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Jezik As String, ByVal POSS_ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.ExtraPrint_PopulateGrid
            Return MyBase.Channel.ExtraPrint_PopulateGrid(FirmaID, ObjekatID, Datum, Jezik, POSS_ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Knjizeno is an Integer and sits between FirmaID and ObjekatID, so it cannot be mixed up
        ''' with the Strings around it.
        ''' </summary>
        Public Function ExOffice_PopulateZag(ByVal FirmaID As String, ByVal Knjizeno As Integer, ByVal ObjekatID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.ExOffice_PopulateZag
            Return MyBase.Channel.ExOffice_PopulateZag(FirmaID, Knjizeno, ObjekatID, sMessage)
        End Function
        
        ''' <summary>
        ''' ZagID is an Integer key; the reply and sMessage are returned as in the other ByRef
        ''' calls.
        ''' </summary>
        Public Function ExOffice_PopulateSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.ExOffice_PopulateSta
            Return MyBase.Channel.ExOffice_PopulateSta(FirmaID, ZagID, sMessage)
        End Function
        
        ''' <summary>
        ''' Has one more Boolean than Resources_PopulatePG_Po_TipKat (SamoBoravci, just before
        ''' sMessage); bSve and SamoBoravci are both Booleans in one list, so their order matters.
        ''' </summary>
        Public Function Resources_PopulatePG_Po_Sobama(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByVal SamoBoravci As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Resources_PopulatePG_Po_Sobama
            Return MyBase.Channel.Resources_PopulatePG_Po_Sobama(FirmaID, ObjekatID, bSve, MyTip, MyKat, OdDat, DoDat, Jezik, SamoBoravci, sMessage)
        End Function
        
        ''' <summary>
        ''' OdDat and DoDat are forwarded unchecked, as in the other date-range calls.
        ''' </summary>
        Public Function Resources_PopulatePG_Po_TipKat(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Resources_PopulatePG_Po_TipKat
            Return MyBase.Channel.Resources_PopulatePG_Po_TipKat(FirmaID, ObjekatID, bSve, MyTip, MyKat, OdDat, DoDat, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Same parameter list as Resources_PopulatePG_Po_TipKat, only routed to a different
        ''' contract operation.
        ''' </summary>
        Public Function Resources_PopulatePG_Po_Sobama_OverBooking(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Resources_PopulatePG_Po_Sobama_OverBooking
            Return MyBase.Channel.Resources_PopulatePG_Po_Sobama_OverBooking(FirmaID, ObjekatID, bSve, MyTip, MyKat, OdDat, DoDat, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' The second parameter is Skladiste rather than ObjekatID, but both are Strings, so
        ''' passing one for the other compiles.
        ''' </summary>
        Public Function Resources_PopulatePG_Po_TipKat_OverBooking(ByVal FirmaID As String, ByVal Skladiste As String, ByVal bSve As Boolean, ByVal MyTip As String, ByVal MyKat As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Resources_PopulatePG_Po_TipKat_OverBooking
            Return MyBase.Channel.Resources_PopulatePG_Po_TipKat_OverBooking(FirmaID, Skladiste, bSve, MyTip, MyKat, OdDat, DoDat, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Skladiste, Tip and Kat are adjacent Strings; the compiler does not catch a swap among
        ''' them.
        ''' </summary>
        Public Function Resources_PopulateGV(ByVal FirmaID As String, ByVal Skladiste As String, ByVal Tip As String, ByVal Kat As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Resources_PopulateGV
            Return MyBase.Channel.Resources_PopulateGV(FirmaID, Skladiste, Tip, Kat, sMessage)
        End Function
        
        ''' <summary>
        ''' Artikal1 is a String code; sMessage is written back from the reply.
        ''' </summary>
        Public Function Resources_PopulateGVStruktura(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Artikal1 As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Resources_PopulateGVStruktura
            Return MyBase.Channel.Resources_PopulateGVStruktura(FirmaID, ObjekatID, Artikal1, sMessage)
        End Function
        
        ''' <summary>
        ''' Takes FirmaID and ObjekatID, like Sobe_PopulateGrid.
        ''' </summary>
        Public Function Posjete_PopulateRepositorySobe(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Posjete_PopulateRepositorySobe
            Return MyBase.Channel.Posjete_PopulateRepositorySobe(FirmaID, ObjekatID)
        End Function
        
        ''' <summary>
        ''' Jezik is a Short here but a String in most other operations, so the caller must pass the
        ''' matching type.
        ''' </summary>
        Public Function Posjete_PopulateRepositoryTipKat(ByVal FirmaID As String, ByVal Jezik As Short) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Posjete_PopulateRepositoryTipKat
            Return MyBase.Channel.Posjete_PopulateRepositoryTipKat(FirmaID, Jezik)
        End Function
        
        ''' <summary>
        ''' SkladID is an Integer here, while Complexi_PopulateGridArtikal passes a Short.
        ''' </summary>
        Public Function Posjete_PopulateRepositoryUsluge(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Posjete_PopulateRepositoryUsluge
            Return MyBase.Channel.Posjete_PopulateRepositoryUsluge(FirmaID, SkladID, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Two ByRef Strings, ExtraStr and sMessage, are both written back from the reply, so the
        ''' caller receives a DataSet plus two texts from one call.
        ''' </summary>
        Public Function Posjete_LoadFields(ByVal FirmaID As String, ByVal POSS_ID As Integer, ByRef ExtraStr As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Posjete_LoadFields
            Return MyBase.Channel.Posjete_LoadFields(FirmaID, POSS_ID, ExtraStr, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns the result as a String rather than a DataSet.
        ''' </summary>
        Public Function Posjete_GetExtraUsluge(ByVal FirmaID As String, ByVal POSS_ID As Integer, ByRef sMessage As String) As String Implements LineWin.CloudHotel.ICloudHotel.Posjete_GetExtraUsluge
            Return MyBase.Channel.Posjete_GetExtraUsluge(FirmaID, POSS_ID, sMessage)
        End Function
        
        ''' <summary>
        ''' The result comes back as a String; no parsing or numbering happens on this side.
        ''' </summary>
        Public Function Posjete_getNextBroj(ByVal FirmaID As String, ByVal ObjekatID As String, ByRef sMessage As String) As String Implements LineWin.CloudHotel.ICloudHotel.Posjete_getNextBroj
            Return MyBase.Channel.Posjete_getNextBroj(FirmaID, ObjekatID, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns a Decimal, so no floating-point rounding is added on the client; sMessage is
        ''' filled from the reply.
        ''' </summary>
        Public Function Posjete_getSaldo(ByVal FirmaID As String, ByVal PartnerID As String, ByRef sMessage As String) As Decimal Implements LineWin.CloudHotel.ICloudHotel.Posjete_getSaldo
            Return MyBase.Channel.Posjete_getSaldo(FirmaID, PartnerID, sMessage)
        End Function
        
        ''' <summary>
        ''' Integer key, matching the Integer ID that Events_Snimi returns.
        ''' </summary>
        Public Function Events_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Events_Brisi
            Return MyBase.Channel.Events_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Boja is an Integer, and Aktivno is a Short here but a Boolean in Rates_Snimi and
        ''' Complexi_Snimi.
        ''' </summary>
        Public Function Events_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal ObjekatID As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Napomena As String, ByVal Aktivno As Short, ByVal Boja As Integer) As Integer Implements LineWin.CloudHotel.ICloudHotel.Events_Snimi
            Return MyBase.Channel.Events_Snimi(FirmaID, isNew, ID, ObjekatID, Naziv, OdDat, DoDat, Napomena, Aktivno, Boja)
        End Function
        
        ''' <summary>
        ''' The whole DataSet goes into the request, so its size, with every table and row it holds,
        ''' counts toward the binding's message quotas. The Integer reply and sMessage are the only
        ''' results that come back.
        ''' </summary>
        Public Function Posjete_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.Posjete_Snimi
            Return MyBase.Channel.Posjete_Snimi(FirmaID, isNew, ID, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' Eleven arguments, including two month counts (tolMjeseci_Prije, tolMjeseci_Poslje) and
        ''' three Strings in a row, tmpTipID, tmpKatID and tmpFirmaID, so keep their order as
        ''' declared.
        ''' </summary>
        Public Function FrontDesk_PopulateSC(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal SetDate As Date, ByVal tmpTipID As String, ByVal tmpKatID As String, ByVal tmpFirmaID As String, ByVal tmpGrupaID As Integer, ByVal isUnAssigned As Boolean, ByVal tolMjeseci_Prije As Integer, ByVal tolMjeseci_Poslje As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_PopulateSC
            Return MyBase.Channel.FrontDesk_PopulateSC(FirmaID, ObjekatID, SetDate, tmpTipID, tmpKatID, tmpFirmaID, tmpGrupaID, isUnAssigned, tolMjeseci_Prije, tolMjeseci_Poslje, sMessage)
        End Function
        
        ''' <summary>
        ''' Jezik is a String here, unlike Posjete_PopulateRepositoryTipKat.
        ''' </summary>
        Public Function FrontDesk_PopulateTipKat(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_PopulateTipKat
            Return MyBase.Channel.FrontDesk_PopulateTipKat(FirmaID, ObjekatID, Jezik)
        End Function
        
        ''' <summary>
        ''' Takes no ObjekatID, unlike the neighbouring FrontDesk populate methods.
        ''' </summary>
        Public Function FrontDesk_PopulateFirme(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_PopulateFirme
            Return MyBase.Channel.FrontDesk_PopulateFirme(FirmaID, Jezik)
        End Function
        
        ''' <summary>
        ''' Same parameter list as FrontDesk_PopulateTipKat.
        ''' </summary>
        Public Function FrontDesk_PopulateGrupe(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_PopulateGrupe
            Return MyBase.Channel.FrontDesk_PopulateGrupe(FirmaID, ObjekatID, Jezik)
        End Function
        
        ''' <summary>
        ''' PossID is an Integer; the reply is a DataSet for the caller to render.
        ''' </summary>
        Public Function FrontDesk_VauchersPrint(ByVal FirmaID As String, ByVal PossID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_VauchersPrint
            Return MyBase.Channel.FrontDesk_VauchersPrint(FirmaID, PossID, sMessage)
        End Function
        
        ''' <summary>
        ''' Two Integers, CurrValue then PosiljalacID, sit side by side, so a swap between them
        ''' compiles.
        ''' </summary>
        Public Function FrontDesk_PromjenaSobe(ByVal FirmaID As String, ByVal CurrValue As Integer, ByVal PosiljalacID As Integer, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_PromjenaSobe
            Return MyBase.Channel.FrontDesk_PromjenaSobe(FirmaID, CurrValue, PosiljalacID, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns a String keyed by FirmaID and PossID only.
        ''' </summary>
        Public Function FrontDesk_GetPartnerMain(ByVal FirmaID As String, ByVal PossID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_GetPartnerMain
            Return MyBase.Channel.FrontDesk_GetPartnerMain(FirmaID, PossID)
        End Function
        
        ''' <summary>
        ''' TimeEnd is a String, not a Date, so its format is whatever the caller builds; all four
        ''' checkout methods share this last argument.
        ''' </summary>
        Public Function FrontDesk_CheckoutGost(ByVal FirmaID As String, ByVal PossID As Integer, ByVal TimeEnd As String) As String Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_CheckoutGost
            Return MyBase.Channel.FrontDesk_CheckoutGost(FirmaID, PossID, TimeEnd)
        End Function
        
        ''' <summary>
        ''' Same shape as FrontDesk_CheckoutGost but keyed by an Integer TekucaSobaID.
        ''' </summary>
        Public Function FrontDesk_CheckoutSoba(ByVal FirmaID As String, ByVal TekucaSobaID As Integer, ByVal TimeEnd As String) As String Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_CheckoutSoba
            Return MyBase.Channel.FrontDesk_CheckoutSoba(FirmaID, TekucaSobaID, TimeEnd)
        End Function
        
        ''' <summary>
        ''' Here the key, TekucaFirmaID, is a String, so it sits next to FirmaID with the same type
        ''' and the two can be swapped without a compile error.
        ''' </summary>
        Public Function FrontDesk_CheckoutFirma(ByVal FirmaID As String, ByVal TekucaFirmaID As String, ByVal TimeEnd As String) As String Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_CheckoutFirma
            Return MyBase.Channel.FrontDesk_CheckoutFirma(FirmaID, TekucaFirmaID, TimeEnd)
        End Function
        
        ''' <summary>
        ''' Keyed by an Integer TekucaGrupaID; TimeEnd follows the same String rule as the other
        ''' checkouts.
        ''' </summary>
        Public Function FrontDesk_CheckoutGrupa(ByVal FirmaID As String, ByVal TekucaGrupaID As Integer, ByVal TimeEnd As String) As String Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_CheckoutGrupa
            Return MyBase.Channel.FrontDesk_CheckoutGrupa(FirmaID, TekucaGrupaID, TimeEnd)
        End Function
        
        ''' <summary>
        ''' The DataSet is sent in full, as in Posjete_Snimi; POSE_ID is the Integer key.
        ''' </summary>
        Public Function ExtraUsluge_Snimi(ByVal FirmaID As String, ByVal POSE_ID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.ExtraUsluge_Snimi
            Return MyBase.Channel.ExtraUsluge_Snimi(FirmaID, POSE_ID, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' SkladID is an Integer, matching Rates_Snimi.
        ''' </summary>
        Public Function Rates_PopulateCBOUsluge(ByVal FirmaID As String, ByVal SkladID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Rates_PopulateCBOUsluge
            Return MyBase.Channel.Rates_PopulateCBOUsluge(FirmaID, SkladID)
        End Function
        
        ''' <summary>
        ''' Load by Integer ID with a DataSet reply.
        ''' </summary>
        Public Function Rates_LoadFields(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Rates_LoadFields
            Return MyBase.Channel.Rates_LoadFields(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Integer key; the String reply is passed through.
        ''' </summary>
        Public Function Rates_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Rates_Brisi
            Return MyBase.Channel.Rates_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Tip, Kat and Sifra are Strings separated by SkladID, so Tip and Kat are the pair most
        ''' open to being swapped.
        ''' </summary>
        Public Function Rates_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal Tip As String, ByVal Kat As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Aktivno As Boolean) As Integer Implements LineWin.CloudHotel.ICloudHotel.Rates_Snimi
            Return MyBase.Channel.Rates_Snimi(FirmaID, isNew, ID, Tip, Kat, SkladID, Sifra, Aktivno)
        End Function
        
        ''' <summary>
        ''' Same arguments as Rates_LoadFields.
        ''' </summary>
        Public Function Complexi_LoadFields(ByVal FirmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Complexi_LoadFields
            Return MyBase.Channel.Complexi_LoadFields(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Same arguments as Rates_Brisi.
        ''' </summary>
        Public Function Complexi_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Complexi_Brisi
            Return MyBase.Channel.Complexi_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' Cijena and Kol are both Decimal, and Aktivno, uCijeni and Vaucher are Booleans spread
        ''' across the list; each must stay in its declared place because position alone carries
        ''' meaning.
        ''' </summary>
        Public Function Complexi_Snimi(ByVal FirmaID As String, ByVal isNew As Boolean, ByVal ID As Integer, ByVal ObjekatID As String, ByVal DobavljacID As String, ByVal Sifra1 As String, ByVal Sifra2 As String, ByVal Cijena As Decimal, ByVal Freq As Integer, ByVal uCijeni As Boolean, ByVal Kol As Decimal, ByVal Aktivno As Boolean, ByVal Vaucher As Boolean) As Integer Implements LineWin.CloudHotel.ICloudHotel.Complexi_Snimi
            Return MyBase.Channel.Complexi_Snimi(FirmaID, isNew, ID, ObjekatID, DobavljacID, Sifra1, Sifra2, Cijena, Freq, uCijeni, Kol, Aktivno, Vaucher)
        End Function
        
        ''' <summary>
        ''' Returns a DataSet for the given date range; the range is forwarded without any ordering
        ''' check.
        ''' </summary>
        Public Function Statistika(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Statistika
            Return MyBase.Channel.Statistika(FirmaID, ObjekatID, OdDat, DoDat, Jezik)
        End Function
        
        ''' <summary>
        ''' Same argument pair as the other ObjekatID-filtered populate calls.
        ''' </summary>
        Public Function ExtraUsluge_PopulateRepPosjete(ByVal FirmaID As String, ByVal ObjekatID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.ExtraUsluge_PopulateRepPosjete
            Return MyBase.Channel.ExtraUsluge_PopulateRepPosjete(FirmaID, ObjekatID)
        End Function
        
        ''' <summary>
        ''' POSE_ID here is the same Integer key that ExtraUsluge_Snimi and ExtraUsluge_Brisi take.
        ''' </summary>
        Public Function ExtraUsluge_Load(ByVal FirmaID As String, ByVal POSE_ID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.ExtraUsluge_Load
            Return MyBase.Channel.ExtraUsluge_Load(FirmaID, POSE_ID)
        End Function
        
        ''' <summary>
        ''' Integer key; the String reply is returned as is.
        ''' </summary>
        Public Function ExtraUsluge_Brisi(ByVal FirmaID As String, ByVal POSE_ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.ExtraUsluge_Brisi
            Return MyBase.Channel.ExtraUsluge_Brisi(FirmaID, POSE_ID)
        End Function
        
        ''' <summary>
        ''' Same parameter list as ExtraPrint_PopulateGrid.
        ''' </summary>
        Public Function Blagajna_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Jezik As String, ByVal POSS_ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Blagajna_PopulateGrid
            Return MyBase.Channel.Blagajna_PopulateGrid(FirmaID, ObjekatID, Datum, Jezik, POSS_ID, sMessage)
        End Function
        
        ''' <summary>
        ''' FirmaID is the only argument.
        ''' </summary>
        Public Function Blagajna_PopulateRepositoryNacinPlacanja(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Blagajna_PopulateRepositoryNacinPlacanja
            Return MyBase.Channel.Blagajna_PopulateRepositoryNacinPlacanja(FirmaID)
        End Function
        
        ''' <summary>
        ''' B_ID is the Integer key shared with Blagajna_Brisi and Blagajna_Snimi.
        ''' </summary>
        Public Function Blagajna_Load(ByVal FirmaID As String, ByVal B_ID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Blagajna_Load
            Return MyBase.Channel.Blagajna_Load(FirmaID, B_ID)
        End Function
        
        ''' <summary>
        ''' The String reply is returned unchanged.
        ''' </summary>
        Public Function Blagajna_Brisi(ByVal FirmaID As String, ByVal B_ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Blagajna_Brisi
            Return MyBase.Channel.Blagajna_Brisi(FirmaID, B_ID)
        End Function
        
        ''' <summary>
        ''' Sends the whole DataSet, like the other DataSet save calls, with the same size-quota
        ''' limit.
        ''' </summary>
        Public Function Blagajna_Snimi(ByVal FirmaID As String, ByVal B_ID As Integer, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.Blagajna_Snimi
            Return MyBase.Channel.Blagajna_Snimi(FirmaID, B_ID, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' POSS_ID and VrstaID are adjacent Integers, and Datum and DoDatum adjacent Dates, so each
        ''' pair must keep its order.
        ''' </summary>
        Public Function Zurnal_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal POSS_ID As Integer, ByVal VrstaID As Integer, ByVal Datum As Date, ByVal DoDatum As Date, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Zurnal_PopulateGrid
            Return MyBase.Channel.Zurnal_PopulateGrid(FirmaID, ObjekatID, POSS_ID, VrstaID, Datum, DoDatum, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Sklad is an Integer here, while other operations pass a storage value as a String.
        ''' </summary>
        Public Function Zurnal_KreirajZaDan(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Sklad As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Zurnal_KreirajZaDan
            Return MyBase.Channel.Zurnal_KreirajZaDan(FirmaID, ObjekatID, Datum, Sklad)
        End Function
        
        ''' <summary>
        ''' cZ is a clsZurnal object sent inside the request, so that type must stay serializable
        ''' under the contract; its members are read only when the message is built.
        ''' </summary>
        Public Function Zurnal_Snimi(ByVal FirmaID As String, ByVal ID As Integer, ByVal cZ As LineWin.CloudHotel.clsZurnal, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.Zurnal_Snimi
            Return MyBase.Channel.Zurnal_Snimi(FirmaID, ID, cZ, sMessage)
        End Function
        
        ''' <summary>
        ''' Z_ID is the Integer key, also taken by Zurnal_Brisi.
        ''' </summary>
        Public Function Zurnal_Load(ByVal FirmaID As String, ByVal Z_ID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Zurnal_Load
            Return MyBase.Channel.Zurnal_Load(FirmaID, Z_ID)
        End Function
        
        ''' <summary>
        ''' Same arguments as Zurnal_Load.
        ''' </summary>
        Public Function Zurnal_Brisi(ByVal FirmaID As String, ByVal Z_ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Zurnal_Brisi
            Return MyBase.Channel.Zurnal_Brisi(FirmaID, Z_ID)
        End Function
        
        ''' <summary>
        ''' Datum comes before ObjekatID here, which differs from most other calls, where ObjekatID
        ''' precedes the date.
        ''' </summary>
        Public Function Zurnal_Print(ByVal FirmaID As String, ByVal Datum As Date, ByVal ObjekatID As String, ByVal SourceID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Zurnal_Print
            Return MyBase.Channel.Zurnal_Print(FirmaID, Datum, ObjekatID, SourceID, sMessage)
        End Function
        
        ''' <summary>
        ''' Sklad and SkladMini are adjacent Integers, and VN and Nalog adjacent Strings; DatNalog
        ''' is a non-nullable Date and is always sent.
        ''' </summary>
        Public Function Zurnal_Knjizi(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByVal Sklad As Integer, ByVal SkladMini As Integer, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As String Implements LineWin.CloudHotel.ICloudHotel.Zurnal_Knjizi
            Return MyBase.Channel.Zurnal_Knjizi(FirmaID, ObjekatID, Datum, Sklad, SkladMini, VN, Nalog, DatNalog)
        End Function
        
        ''' <summary>
        ''' ZID and FakturaID are both Integers; Zurnal_PromjeniStatusVišeFaktura takes several ZIDs
        ''' as one String instead.
        ''' </summary>
        Public Function Zurnal_PromjeniStatusFaktura(ByVal FirmaID As String, ByVal ZID As Integer, ByVal FakturaID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Zurnal_PromjeniStatusFaktura
            Return MyBase.Channel.Zurnal_PromjeniStatusFaktura(FirmaID, ZID, FakturaID)
        End Function
        
        ''' <summary>
        ''' MasterID is an Integer key given with FirmaID and ObjekatID.
        ''' </summary>
        Public Function Master_PopulateGrid(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal MasterID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Master_PopulateGrid
            Return MyBase.Channel.Master_PopulateGrid(FirmaID, ObjekatID, MasterID)
        End Function
        
        ''' <summary>
        ''' GrupaID and MasterID are adjacent Integers, so their order must match the contract.
        ''' </summary>
        Public Function Master_LoadFields(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal GrupaID As Integer, ByVal MasterID As Integer) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Master_LoadFields
            Return MyBase.Channel.Master_LoadFields(FirmaID, ObjekatID, GrupaID, MasterID)
        End Function
        
        ''' <summary>
        ''' ChildSobeIDS carries several IDs in one String; its layout is not built or checked here.
        ''' </summary>
        Public Function Master_Snimi(ByVal FirmaID As String, ByVal MasterID As Integer, ByVal ChildSobeIDS As String) As String Implements LineWin.CloudHotel.ICloudHotel.Master_Snimi
            Return MyBase.Channel.Master_Snimi(FirmaID, MasterID, ChildSobeIDS)
        End Function
        
        ''' <summary>
        ''' Godina is an Integer year; sMessage is written back from the reply.
        ''' </summary>
        Public Function PovratNaloga_PopulateLV(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Godina As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.PovratNaloga_PopulateLV
            Return MyBase.Channel.PovratNaloga_PopulateLV(FirmaID, ObjekatID, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' VN, NALOG and DATNALOG follow the same order as the last three arguments of
        ''' Zurnal_Knjizi.
        ''' </summary>
        Public Function PovratNaloga_Execute(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date) As String Implements LineWin.CloudHotel.ICloudHotel.PovratNaloga_Execute
            Return MyBase.Channel.PovratNaloga_Execute(FirmaID, VN, NALOG, DATNALOG)
        End Function
        
        ''' <summary>
        ''' Takes FirmaID and ObjekatID and writes sMessage back.
        ''' </summary>
        Public Function Fakture_PopulateGridSource(ByVal FirmaID As String, ByVal ObjekatID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Fakture_PopulateGridSource
            Return MyBase.Channel.Fakture_PopulateGridSource(FirmaID, ObjekatID, sMessage)
        End Function
        
        ''' <summary>
        ''' The longest call: sixteen arguments including two DataSets, StaDS and NPDS, both sent in
        ''' full in one request, so the message can grow large. VS and VD are adjacent Shorts, and
        ''' Kupac, KontoPar and Primalac three Strings in a row, all positional.
        ''' </summary>
        Public Function Fakture_NovaFaktura(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal SkladID As Integer, ByVal SkladMiniID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal ObrJed As String, ByVal StaDS As System.Data.DataSet, ByVal NPDS As System.Data.DataSet, ByVal Kupac As String, ByVal KontoPar As String, ByVal Primalac As String, ByVal DPO As Date, ByVal Knjiga As Short, ByVal FakPopust_MinusJedanPosebnoKnjizenje As Integer, ByRef sMessage As String) As Integer Implements LineWin.CloudHotel.ICloudHotel.Fakture_NovaFaktura
            Return MyBase.Channel.Fakture_NovaFaktura(FirmaID, ObjekatID, SkladID, SkladMiniID, VS, VD, ObrJed, StaDS, NPDS, Kupac, KontoPar, Primalac, DPO, Knjiga, FakPopust_MinusJedanPosebnoKnjizenje, sMessage)
        End Function
        
        ''' <summary>
        ''' Kartica and Blagajna are ByRef Decimals filled from the reply beside the String result,
        ''' so the caller must pass variables to receive them.
        ''' </summary>
        Public Function Fakture_GetSaldo(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Kupac As String, ByVal POSS_ID As Integer, ByRef Kartica As Decimal, ByRef Blagajna As Decimal) As String Implements LineWin.CloudHotel.ICloudHotel.Fakture_GetSaldo
            Return MyBase.Channel.Fakture_GetSaldo(FirmaID, ObjekatID, Kupac, POSS_ID, Kartica, Blagajna)
        End Function
        
        ''' <summary>
        ''' MojeSkladID is an Integer; sMessage is written back.
        ''' </summary>
        Public Function POS_PopulateGid(ByVal FirmaID As String, ByVal MojeSkladID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.POS_PopulateGid
            Return MyBase.Channel.POS_PopulateGid(FirmaID, MojeSkladID, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns a Short rather than a Boolean, so the caller interprets the number.
        ''' </summary>
        Public Function Fakture_DaLiJeChildHotelBezZurnal(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ObjekatID As String, ByRef sMessage As String) As Short Implements LineWin.CloudHotel.ICloudHotel.Fakture_DaLiJeChildHotelBezZurnal
            Return MyBase.Channel.Fakture_DaLiJeChildHotelBezZurnal(FirmaID, SkladID, ObjekatID, sMessage)
        End Function
        
        ''' <summary>
        ''' Sifra and MPC come back ByRef beside the String result; Tip and Kat go out as adjacent
        ''' Strings.
        ''' </summary>
        Public Function FrontDesk_GetTipKatCijena(ByVal FirmaID As String, ByVal Sklad As Integer, ByVal Tip As String, ByVal Kat As String, ByRef Sifra As String, ByRef MPC As Decimal) As String Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_GetTipKatCijena
            Return MyBase.Channel.FrontDesk_GetTipKatCijena(FirmaID, Sklad, Tip, Kat, Sifra, MPC)
        End Function
        
        ''' <summary>
        ''' ObjekatID is an Integer here, although almost every other operation passes it as a
        ''' String.
        ''' </summary>
        Public Function Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve(ByVal FirmaID As String, ByVal ObjekatID As Integer, ByVal myPosiljalac As String, ByVal newStatus As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve
            Return MyBase.Channel.Cleaning_Maintenance_Poruke_Nepotvdjeno_PromjeniSve(FirmaID, ObjekatID, myPosiljalac, newStatus)
        End Function
        
        ''' <summary>
        ''' ChildSobeIDS is a single String holding several IDs, as in Master_Snimi.
        ''' </summary>
        Public Function CopyRez_Snimi(ByVal FirmaID As String, ByVal FromID As Integer, ByVal ChildSobeIDS As String) As String Implements LineWin.CloudHotel.ICloudHotel.CopyRez_Snimi
            Return MyBase.Channel.CopyRez_Snimi(FirmaID, FromID, ChildSobeIDS)
        End Function
        
        ''' <summary>
        ''' Integer key; the String reply is returned unchanged.
        ''' </summary>
        Public Function Posjete_Brisi(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Posjete_Brisi
            Return MyBase.Channel.Posjete_Brisi(FirmaID, ID)
        End Function
        
        ''' <summary>
        ''' GostID, Firma_ID and AgencijaID are Strings, and GrupaID and SobaID Integers; Firma_ID
        ''' is a separate argument from the leading FirmaID, even though their names differ only by
        ''' an underscore.
        ''' </summary>
        Public Function Folio_SaldoKonta(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Vrsta As Short, ByVal GostID As String, ByVal GrupaID As Integer, ByVal Firma_ID As String, ByVal AgencijaID As String, ByVal SobaID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Folio_SaldoKonta
            Return MyBase.Channel.Folio_SaldoKonta(FirmaID, ObjekatID, Vrsta, GostID, GrupaID, Firma_ID, AgencijaID, SobaID)
        End Function
        
        ''' <summary>
        ''' Single POSS_ID; PromjeniUStatusFakturaSVI takes many as one String.
        ''' </summary>
        Public Function PromjeniUStatusFaktura(ByVal FirmaID As String, ByVal POSS_ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.PromjeniUStatusFaktura
            Return MyBase.Channel.PromjeniUStatusFaktura(FirmaID, POSS_ID)
        End Function
        
        ''' <summary>
        ''' Same arguments as PromjeniUStatusFaktura.
        ''' </summary>
        Public Function PromjeniUStatusOdjava(ByVal FirmaID As String, ByVal POSS_ID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.PromjeniUStatusOdjava
            Return MyBase.Channel.PromjeniUStatusOdjava(FirmaID, POSS_ID)
        End Function
        
        ''' <summary>
        ''' Godina is an Integer year, as in PovratNaloga_PopulateLV.
        ''' </summary>
        Public Function Dnevnik_KnjigaPrijavaReport(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Dnevnik_KnjigaPrijavaReport
            Return MyBase.Channel.Dnevnik_KnjigaPrijavaReport(FirmaID, Godina, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns a String, with a further String in sMessage.
        ''' </summary>
        Public Function FrontDesk_DnevniIzvjestaj(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Datum As Date, ByRef sMessage As String) As String Implements LineWin.CloudHotel.ICloudHotel.FrontDesk_DnevniIzvjestaj
            Return MyBase.Channel.FrontDesk_DnevniIzvjestaj(FirmaID, ObjekatID, Datum, sMessage)
        End Function
        
        ''' <summary>
        ''' FirmaID is the only argument; the DataSet reply is returned directly.
        ''' </summary>
        Public Function PosjeteSingleBrowse(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.PosjeteSingleBrowse
            Return MyBase.Channel.PosjeteSingleBrowse(FirmaID)
        End Function
        
        ''' <summary>
        ''' Vrsta is a Short, followed by an unchecked date range.
        ''' </summary>
        Public Function Izvjestaj_PoNacionalnosti(ByVal FirmaID As String, ByVal Vrsta As Short, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Izvjestaj_PoNacionalnosti
            Return MyBase.Channel.Izvjestaj_PoNacionalnosti(FirmaID, Vrsta, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' ZID and GrupaID are adjacent Integers.
        ''' </summary>
        Public Function Zurnal_PromjeniGrupu(ByVal FirmaID As String, ByVal ZID As Integer, ByVal GrupaID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Zurnal_PromjeniGrupu
            Return MyBase.Channel.Zurnal_PromjeniGrupu(FirmaID, ZID, GrupaID)
        End Function
        
        ''' <summary>
        ''' The name contains a non-ASCII letter, which VB allows in identifiers; it must match the
        ''' contract member exactly for Implements to bind.
        ''' </summary>
        Public Function Zurnal_PromjeniStatusVišeFaktura(ByVal FirmaID As String, ByVal ZIDs As String, ByVal FakturaID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.Zurnal_PromjeniStatusVišeFaktura
            Return MyBase.Channel.Zurnal_PromjeniStatusVišeFaktura(FirmaID, ZIDs, FakturaID)
        End Function
        
        ''' <summary>
        ''' POSS_IDs packs several keys into one String; no splitting or validation happens here.
        ''' </summary>
        Public Function PromjeniUStatusFakturaSVI(ByVal FirmaID As String, ByVal POSS_IDs As String) As String Implements LineWin.CloudHotel.ICloudHotel.PromjeniUStatusFakturaSVI
            Return MyBase.Channel.PromjeniUStatusFakturaSVI(FirmaID, POSS_IDs)
        End Function
        
        ''' <summary>
        ''' Same arguments as PromjeniUStatusFakturaSVI.
        ''' </summary>
        Public Function PromjeniUStatusOdjavaSVI(ByVal FirmaID As String, ByVal POSS_IDs As String) As String Implements LineWin.CloudHotel.ICloudHotel.PromjeniUStatusOdjavaSVI
            Return MyBase.Channel.PromjeniUStatusOdjavaSVI(FirmaID, POSS_IDs)
        End Function
        
        ''' <summary>
        ''' OdDat and DoDat come before Vrsta here, while Izvjestaj_PoNacionalnosti puts Vrsta
        ''' first.
        ''' </summary>
        Public Function Dnevnik_KnjigaGostijuReport(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Dnevnik_KnjigaGostijuReport
            Return MyBase.Channel.Dnevnik_KnjigaGostijuReport(FirmaID, OdDat, DoDat, Vrsta, Jezik, sMessage)
        End Function
        
        ''' <summary>
        ''' Jezik is a String, forwarded as given.
        ''' </summary>
        Public Function FP_PopulateGridDnevnik(ByVal FirmaID As String, ByVal ObjekatID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.FP_PopulateGridDnevnik
            Return MyBase.Channel.FP_PopulateGridDnevnik(FirmaID, ObjekatID, Jezik)
        End Function
        
        ''' <summary>
        ''' SkladID is a String here, unlike the Integer SkladID elsewhere.
        ''' </summary>
        Public Function FP_PopulateGridFakture(ByVal FirmaID As String, ByVal SkladID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.FP_PopulateGridFakture
            Return MyBase.Channel.FP_PopulateGridFakture(FirmaID, SkladID)
        End Function
        
        ''' <summary>
        ''' POSS_ID and FakturaID are adjacent Integers, so a swap compiles silently.
        ''' </summary>
        Public Function FP_Povezi(ByVal FirmaID As String, ByVal POSS_ID As Integer, ByVal FakturaID As Integer) As String Implements LineWin.CloudHotel.ICloudHotel.FP_Povezi
            Return MyBase.Channel.FP_Povezi(FirmaID, POSS_ID, FakturaID)
        End Function
        
        ''' <summary>
        ''' FirmaID only; the reply DataSet is returned as received.
        ''' </summary>
        Public Function Boravci_Browse(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudHotel.ICloudHotel.Boravci_Browse
            Return MyBase.Channel.Boravci_Browse(FirmaID)
        End Function
    End Class
End Namespace
