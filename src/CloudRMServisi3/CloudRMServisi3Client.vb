' Declares a WCF client for the ICloudRMServisi3 contract, built on ClientBase, and adds an
' event-based asynchronous pattern on top of it. Each operation gets three private fields: a
' BeginOperationDelegate, an EndOperationDelegate and a SendOrPostCallback, which are the three
' callbacks ClientBase.InvokeAsync takes, in that order. Each also gets a public Completed event
' typed with an args class named after the same operation. Arguments leave through the begin
' delegate as an Object array. Results come back from the end delegate as another Object array and
' reach the completed callback wrapped in InvokeAsyncCompletedEventArgs. The ClientBase channel is
' shared by all operations, while the delegate fields and event handler lists belong to a single
' operation on a single client instance.
Imports System.ServiceModel

Namespace CloudRMServisi3
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Client for the ICloudRMServisi3 contract. ClientBase owns the channel. Because of
        ''' Implements, every member of the contract needs a matching method in this class, or the
        ''' project will not compile.
        ''' </summary>
        Private onBeginFakture_RazduziHotelDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' An end delegate receives that IAsyncResult and returns the results as an Object array.
        ''' When used with ClientBase.InvokeAsync, it runs on the thread that finished the I/O, so
        ''' it must not touch user interface controls.
        ''' </summary>
        Private onEndFakture_RazduziHotelDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' With InvokeAsync, the completed callback is posted through the SynchronizationContext
        ''' captured when the call started. If the call starts on a Windows Forms thread, the
        ''' callback runs on that thread. If the thread has no context, it runs on a thread-pool
        ''' thread.
        ''' </summary>
        Private onFakture_RazduziHotelCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here on, the triple pattern repeats for each operation. The three fields of one
        ''' operation share the text between the prefix (onBegin, onEnd or on) and the suffix
        ''' (Delegate or CompletedDelegate). Only fields with the same stem may be passed together
        ''' to one InvokeAsync call.
        ''' </summary>
        Private onBeginFakture_SpojiSrodneStavkeDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' BeginOperationDelegate and EndOperationDelegate are nested types of ClientBase(Of
        ''' ICloudRMServisi3), so they resolve here without qualification. An end delegate must
        ''' receive the IAsyncResult produced by its own operation's begin delegate, never one from
        ''' a different operation.
        ''' </summary>
        Private onEndFakture_SpojiSrodneStavkeDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Under InvokeAsync, the Object this callback receives is an
        ''' InvokeAsyncCompletedEventArgs. Its Results property holds the array the end delegate
        ''' returned, alongside Error, Cancelled and UserState, so the callback must cast its
        ''' argument before reading any of them.
        ''' </summary>
        Private onFakture_SpojiSrodneStavkeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every delegate field here, this one starts as Nothing, because Visual Basic
        ''' initializes reference fields to Nothing. Invoking it while it is still Nothing throws
        ''' NullReferenceException, so it must be assigned before its first use.
        ''' </summary>
        Private onBeginFakture_SpojiUFokusiranuStavkuDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' The end delegate returns Object(), and the completed callback reads that array by index,
        ''' so both must agree on slot order. For example, if the end delegate returns {r, o}, the
        ''' callback must read r from Results(0) and o from Results(1). Changing the order in only
        ''' one of them silently swaps the values.
        ''' </summary>
        Private onEndFakture_SpojiUFokusiranuStavkuDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' An exception thrown inside a completed callback is not caught by the code that called
        ''' InvokeAsync, because that call has already returned. The exception surfaces on whichever
        ''' thread the callback was posted to.
        ''' </summary>
        Private onFakture_SpojiUFokusiranuStavkuCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The begin delegate's signature is (inValues As Object(), callback As AsyncCallback,
        ''' asyncState As Object) As IAsyncResult. For example, InvokeAsync called with New Object()
        ''' {x, y} passes that same array on, so inValues(0) is x and inValues(1) is y. The array
        ''' order must follow the operation's parameter order.
        ''' </summary>
        Private onBeginFakture_SpojiSelektiraneDelegate As BeginOperationDelegate
        
        Private onEndFakture_SpojiSelektiraneDelegate As EndOperationDelegate
        
        Private onFakture_SpojiSelektiraneCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These fields are Private instance members, so two CloudRMServisi3Client objects hold
        ''' separate delegates and separate event handler lists. A handler attached to one client is
        ''' never invoked by a RaiseEvent on another.
        ''' </summary>
        Private onBeginFakture_SpojiIsteSifreDelegate As BeginOperationDelegate
        
        Private onEndFakture_SpojiIsteSifreDelegate As EndOperationDelegate
        
        Private onFakture_SpojiIsteSifreCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InvokeAsync receives the delegate object itself, not the field. Reassigning one of these
        ''' fields while a call is in flight therefore has no effect on that call; only calls
        ''' started afterwards see the new value.
        ''' </summary>
        Private onBeginRascjep_OstaliPoProdajiDelegate As BeginOperationDelegate
        
        Private onEndRascjep_OstaliPoProdajiDelegate As EndOperationDelegate
        
        Private onRascjep_OstaliPoProdajiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InvokeAsync may be called again for the same operation before the first call finishes.
        ''' Both calls then use the same delegate objects, and only the userState passed to
        ''' InvokeAsync, returned as UserState in the completed args, tells their completions apart.
        ''' </summary>
        Private onBeginRascjep_TransformacijaDelegate As BeginOperationDelegate
        
        Private onEndRascjep_TransformacijaDelegate As EndOperationDelegate
        
        Private onRascjep_TransformacijaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ClientBase catches an exception thrown by the end delegate, such as a fault or timeout
        ''' from the channel, and reports it through Error in the completed args. It does not
        ''' rethrow it to the code that started the call.
        ''' </summary>
        Private onBeginInventure_MobilniCitaciDelegate As BeginOperationDelegate
        
        Private onEndInventure_MobilniCitaciDelegate As EndOperationDelegate
        
        Private onInventure_MobilniCitaciCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When Error is set, Results is Nothing. A completed callback that indexes Results without
        ''' first checking Error and Cancelled therefore fails with NullReferenceException on a
        ''' failed call.
        ''' </summary>
        Private onBeginKalkulacije_MobilniCitaciDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_MobilniCitaciDelegate As EndOperationDelegate
        
        Private onKalkulacije_MobilniCitaciCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFakture_MobilniCitaciDelegate As BeginOperationDelegate
        
        Private onEndFakture_MobilniCitaciDelegate As EndOperationDelegate
        
        Private onFakture_MobilniCitaciCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The completed callback is posted through an AsyncOperation once per InvokeAsync call,
        ''' whether the call succeeded, failed or was cancelled. Each InvokeAsync therefore produces
        ''' exactly one completion to handle.
        ''' </summary>
        Private onBeginPrijenosnice_MobilniCitaciDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_MobilniCitaciDelegate As EndOperationDelegate
        
        Private onPrijenosnice_MobilniCitaciCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_PrometFakturaByteDelegate As BeginOperationDelegate
        
        Private onEndReport_PrometFakturaByteDelegate As EndOperationDelegate
        
        Private onReport_PrometFakturaByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stems that extend another stem, such as Report_PrometFakturaByte and
        ''' Report_PrometFakturaByte_PoDanima, are distinct operations with separate triples.
        ''' Matching fields by a shared prefix picks up both, so stems must be compared in full.
        ''' </summary>
        Private onBeginReport_PrometFakturaByte_PoDanimaDelegate As BeginOperationDelegate
        
        Private onEndReport_PrometFakturaByte_PoDanimaDelegate As EndOperationDelegate
        
        Private onReport_PrometFakturaByte_PoDanimaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_PrometKalkulacijaByteDelegate As BeginOperationDelegate
        
        Private onEndReport_PrometKalkulacijaByteDelegate As EndOperationDelegate
        
        Private onReport_PrometKalkulacijaByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginOboji_BezPrometaDelegate As BeginOperationDelegate
        
        Private onEndOboji_BezPrometaDelegate As EndOperationDelegate
        
        Private onOboji_BezPrometaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate As BeginOperationDelegate
        
        Private onEndCjenovnik_Aktiviraj_VratiKoImaNaStanjuDelegate As EndOperationDelegate
        
        Private onCjenovnik_Aktiviraj_VratiKoImaNaStanjuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkulacije_GridStavkeIzNarudzbiDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_GridStavkeIzNarudzbiDelegate As EndOperationDelegate
        
        Private onKalkulacije_GridStavkeIzNarudzbiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kalkulacija_ServisIzNarudzbe and Kalkulacije_GridStavkeIzNarudzbi differ by one letter
        ''' in their first word. Stems must be matched exactly, not by similarity, when wiring a
        ''' triple to its operation.
        ''' </summary>
        Private onBeginKalkulacija_ServisIzNarudzbeDelegate As BeginOperationDelegate
        
        Private onEndKalkulacija_ServisIzNarudzbeDelegate As EndOperationDelegate
        
        Private onKalkulacija_ServisIzNarudzbeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkulacija_RasporedZavisnihTroskovaDelegate As BeginOperationDelegate
        
        Private onEndKalkulacija_RasporedZavisnihTroskovaDelegate As EndOperationDelegate
        
        Private onKalkulacija_RasporedZavisnihTroskovaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_ServisPoProdajiGridDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_ServisPoProdajiGridDelegate As EndOperationDelegate
        
        Private onRadniNalozi_ServisPoProdajiGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_NaOsnovuProdajeDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_NaOsnovuProdajeDelegate As EndOperationDelegate
        
        Private onRadniNalozi_NaOsnovuProdajeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginNormativi_IzlazDelegate As BeginOperationDelegate
        
        Private onEndNormativi_IzlazDelegate As EndOperationDelegate
        
        Private onNormativi_IzlazCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrijenosniceIzKorpiServisDelegate As BeginOperationDelegate
        
        Private onEndPrijenosniceIzKorpiServisDelegate As EndOperationDelegate
        
        Private onPrijenosniceIzKorpiServisCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigning to a delegate field replaces its previous value outright. Unlike the events
        ''' below, where AddHandler appends to a list, nothing in these fields accumulates.
        ''' </summary>
        Private onBeginEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate As BeginOperationDelegate
        
        Private onEndEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaDelegate As EndOperationDelegate
        
        Private onEvviriaUpravitelj_Kreiranje_i_KnjizenjeFakturaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvviriaUpravitelj_PrintanjePriznanicaDelegate As BeginOperationDelegate
        
        Private onEndEvviriaUpravitelj_PrintanjePriznanicaDelegate As EndOperationDelegate
        
        Private onEvviriaUpravitelj_PrintanjePriznanicaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_ProdajaPoKupcimaDelegate As BeginOperationDelegate
        
        Private onEndReport_ProdajaPoKupcimaDelegate As EndOperationDelegate
        
        Private onReport_ProdajaPoKupcimaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPartnerKratkiInfoDelegate As BeginOperationDelegate
        
        Private onEndPartnerKratkiInfoDelegate As EndOperationDelegate
        
        Private onPartnerKratkiInfoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_RealizacijeRaznoDelegate As BeginOperationDelegate
        
        Private onEndReport_RealizacijeRaznoDelegate As EndOperationDelegate
        
        Private onReport_RealizacijeRaznoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_ArtiProizRaznoDelegate As BeginOperationDelegate
        
        Private onEndReport_ArtiProizRaznoDelegate As EndOperationDelegate
        
        Private onReport_ArtiProizRaznoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_StareZaliheDelegate As BeginOperationDelegate
        
        Private onEndReport_StareZaliheDelegate As EndOperationDelegate
        
        Private onReport_StareZaliheCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_PopulateGridZagDelegate As BeginOperationDelegate
        
        Private onEndPomDok_PopulateGridZagDelegate As EndOperationDelegate
        
        Private onPomDok_PopulateGridZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_PopulateGridStaDelegate As BeginOperationDelegate
        
        Private onEndPomDok_PopulateGridStaDelegate As EndOperationDelegate
        
        Private onPomDok_PopulateGridStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_SnimiZaglavljeDelegate As BeginOperationDelegate
        
        Private onEndPomDok_SnimiZaglavljeDelegate As EndOperationDelegate
        
        Private onPomDok_SnimiZaglavljeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PomDok_SnimiZaglavljeEMI and PomDok_SnimiStavkuEMI are separate operations from
        ''' PomDok_SnimiZaglavlje and PomDok_SnimiStavku. Each has its own triple here and its own
        ''' Completed event further down.
        ''' </summary>
        Private onBeginPomDok_SnimiZaglavljeEMIDelegate As BeginOperationDelegate
        
        Private onEndPomDok_SnimiZaglavljeEMIDelegate As EndOperationDelegate
        
        Private onPomDok_SnimiZaglavljeEMICompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_SnimiStavkuDelegate As BeginOperationDelegate
        
        Private onEndPomDok_SnimiStavkuDelegate As EndOperationDelegate
        
        Private onPomDok_SnimiStavkuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_SnimiStavkuEMIDelegate As BeginOperationDelegate
        
        Private onEndPomDok_SnimiStavkuEMIDelegate As EndOperationDelegate
        
        Private onPomDok_SnimiStavkuEMICompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_LoadZagDelegate As BeginOperationDelegate
        
        Private onEndPomDok_LoadZagDelegate As EndOperationDelegate
        
        Private onPomDok_LoadZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_LoadStaDelegate As BeginOperationDelegate
        
        Private onEndPomDok_LoadStaDelegate As EndOperationDelegate
        
        Private onPomDok_LoadStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_DajNoviBrojDelegate As BeginOperationDelegate
        
        Private onEndPomDok_DajNoviBrojDelegate As EndOperationDelegate
        
        Private onPomDok_DajNoviBrojCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_OsvjezavanjeArtikalaDelegate As BeginOperationDelegate
        
        Private onEndPomDok_OsvjezavanjeArtikalaDelegate As EndOperationDelegate
        
        Private onPomDok_OsvjezavanjeArtikalaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovori_ReportDelegate As BeginOperationDelegate
        
        Private onEndUgovori_ReportDelegate As EndOperationDelegate
        
        Private onUgovori_ReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovori_ZENDELOR_ReportDelegate As BeginOperationDelegate
        
        Private onEndUgovori_ZENDELOR_ReportDelegate As EndOperationDelegate
        
        Private onUgovori_ZENDELOR_ReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_PopulateGridServisDelegate As BeginOperationDelegate
        
        Private onEndPomDok_PopulateGridServisDelegate As EndOperationDelegate
        
        Private onPomDok_PopulateGridServisCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_ServisDelegate As BeginOperationDelegate
        
        Private onEndPomDok_ServisDelegate As EndOperationDelegate
        
        Private onPomDok_ServisCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_DeleteZagDelegate As BeginOperationDelegate
        
        Private onEndPomDok_DeleteZagDelegate As EndOperationDelegate
        
        Private onPomDok_DeleteZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_DeleteStaDelegate As BeginOperationDelegate
        
        Private onEndPomDok_DeleteStaDelegate As EndOperationDelegate
        
        Private onPomDok_DeleteStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_CBOGodinaDelegate As BeginOperationDelegate
        
        Private onEndPomDok_CBOGodinaDelegate As EndOperationDelegate
        
        Private onPomDok_CBOGodinaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrometSmjene_PoSmjeniReportDelegate As BeginOperationDelegate
        
        Private onEndPrometSmjene_PoSmjeniReportDelegate As EndOperationDelegate
        
        Private onPrometSmjene_PoSmjeniReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrometSmjene_PoDatumuReportDelegate As BeginOperationDelegate
        
        Private onEndPrometSmjene_PoDatumuReportDelegate As EndOperationDelegate
        
        Private onPrometSmjene_PoDatumuReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrometSmjene_PoSmjeniReportPumpeDelegate As BeginOperationDelegate
        
        Private onEndPrometSmjene_PoSmjeniReportPumpeDelegate As EndOperationDelegate
        
        Private onPrometSmjene_PoSmjeniReportPumpeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrometSmjene_PoDatumuReportPumpeDelegate As BeginOperationDelegate
        
        Private onEndPrometSmjene_PoDatumuReportPumpeDelegate As EndOperationDelegate
        
        Private onPrometSmjene_PoDatumuReportPumpeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrometSmjene_PoSmjeniPumpeRekapDelegate As BeginOperationDelegate
        
        Private onEndPrometSmjene_PoSmjeniPumpeRekapDelegate As EndOperationDelegate
        
        Private onPrometSmjene_PoSmjeniPumpeRekapCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrometSmjene_PoDatumuPumpeRekapDelegate As BeginOperationDelegate
        
        Private onEndPrometSmjene_PoDatumuPumpeRekapDelegate As EndOperationDelegate
        
        Private onPrometSmjene_PoDatumuPumpeRekapCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' POS_RacunIzPredracuna and POS_RacuniIzPredracuna2 are two distinct stems, each with its
        ''' own triple and its own Completed event. A handler meant for one must be attached to that
        ''' one's event.
        ''' </summary>
        Private onBeginPOS_RacunIzPredracunaDelegate As BeginOperationDelegate
        
        Private onEndPOS_RacunIzPredracunaDelegate As EndOperationDelegate
        
        Private onPOS_RacunIzPredracunaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_RacuniIzPredracuna2Delegate As BeginOperationDelegate
        
        Private onEndPOS_RacuniIzPredracuna2Delegate As EndOperationDelegate
        
        Private onPOS_RacuniIzPredracuna2CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkMP_GridDelegate As BeginOperationDelegate
        
        Private onEndKalkMP_GridDelegate As EndOperationDelegate
        
        Private onKalkMP_GridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkMP_Grid_SviDelegate As BeginOperationDelegate
        
        Private onEndKalkMP_Grid_SviDelegate As EndOperationDelegate
        
        Private onKalkMP_Grid_SviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkMP_Snimi_SviDelegate As BeginOperationDelegate
        
        Private onEndKalkMP_Snimi_SviDelegate As EndOperationDelegate
        
        Private onKalkMP_Snimi_SviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginMaksimalniDugPartnera_PreostaloDelegate As BeginOperationDelegate
        
        Private onEndMaksimalniDugPartnera_PreostaloDelegate As EndOperationDelegate
        
        Private onMaksimalniDugPartnera_PreostaloCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFakture_KreiranjeFaktureZavoduDelegate As BeginOperationDelegate
        
        Private onEndFakture_KreiranjeFaktureZavoduDelegate As EndOperationDelegate
        
        Private onFakture_KreiranjeFaktureZavoduCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFakture_KreiranjeFaktureZavoduSaFajlomDelegate As BeginOperationDelegate
        
        Private onEndFakture_KreiranjeFaktureZavoduSaFajlomDelegate As EndOperationDelegate
        
        Private onFakture_KreiranjeFaktureZavoduSaFajlomCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_PostojeLiPodNaloziDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_PostojeLiPodNaloziDelegate As EndOperationDelegate
        
        Private onRadniNalozi_PostojeLiPodNaloziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_KreiranjePodNalogaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_KreiranjePodNalogaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_KreiranjePodNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLimiti_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndLimiti_PopulateGridDelegate As EndOperationDelegate
        
        Private onLimiti_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRaspolozivostArtiklaZaPOSDelegate As BeginOperationDelegate
        
        Private onEndRaspolozivostArtiklaZaPOSDelegate As EndOperationDelegate
        
        Private onRaspolozivostArtiklaZaPOSCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Inventure_ImportCSV and PomDok_ImportCSV share a suffix but are separate operations.
        ''' Searching by the suffix alone finds both triples, and their delegates must not be mixed.
        ''' </summary>
        Private onBeginInventure_ImportCSVDelegate As BeginOperationDelegate
        
        Private onEndInventure_ImportCSVDelegate As EndOperationDelegate
        
        Private onInventure_ImportCSVCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomDok_ImportCSVDelegate As BeginOperationDelegate
        
        Private onEndPomDok_ImportCSVDelegate As EndOperationDelegate
        
        Private onPomDok_ImportCSVCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginOboji_BezStanjaDelegate As BeginOperationDelegate
        
        Private onEndOboji_BezStanjaDelegate As EndOperationDelegate
        
        Private onOboji_BezStanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCjenovnik_DeAktiviraj_BezPrometaDelegate As BeginOperationDelegate
        
        Private onEndCjenovnik_DeAktiviraj_BezPrometaDelegate As EndOperationDelegate
        
        Private onCjenovnik_DeAktiviraj_BezPrometaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCjenovnik_DeAktiviraj_BezStanjaDelegate As BeginOperationDelegate
        
        Private onEndCjenovnik_DeAktiviraj_BezStanjaDelegate As EndOperationDelegate
        
        Private onCjenovnik_DeAktiviraj_BezStanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBarkodovi_ImportDTDelegate As BeginOperationDelegate
        
        Private onEndBarkodovi_ImportDTDelegate As EndOperationDelegate
        
        Private onBarkodovi_ImportDTCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SQLExportPivot_Procedura_Byte and SQLExport_Procedura_Byte differ only in the word
        ''' Pivot. Each has its own triple here and its own Completed event below.
        ''' </summary>
        Private onBeginSQLExportPivot_Procedura_ByteDelegate As BeginOperationDelegate
        
        Private onEndSQLExportPivot_Procedura_ByteDelegate As EndOperationDelegate
        
        Private onSQLExportPivot_Procedura_ByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSQLExport_Procedura_ByteDelegate As BeginOperationDelegate
        
        Private onEndSQLExport_Procedura_ByteDelegate As EndOperationDelegate
        
        Private onSQLExport_Procedura_ByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKreirajPomDokDelegate As BeginOperationDelegate
        
        Private onEndKreirajPomDokDelegate As EndOperationDelegate
        
        Private onKreirajPomDokCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKreirajPomDokNormDelegate As BeginOperationDelegate
        
        Private onEndKreirajPomDokNormDelegate As EndOperationDelegate
        
        Private onKreirajPomDokNormCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The eight FEFO3_ triples from here down to FEFO3_Prijenosnice match, stem for stem, the
        ''' eight FEFO3_ events declared near the end of the class.
        ''' </summary>
        Private onBeginFEFO3_SnimiNoviArtikalDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_SnimiNoviArtikalDelegate As EndOperationDelegate
        
        Private onFEFO3_SnimiNoviArtikalCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO3_StanjeArtiklaDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_StanjeArtiklaDelegate As EndOperationDelegate
        
        Private onFEFO3_StanjeArtiklaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO3_FaktureDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_FaktureDelegate As EndOperationDelegate
        
        Private onFEFO3_FaktureCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO3_KnjigaRokova_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_KnjigaRokova_PopulateGridDelegate As EndOperationDelegate
        
        Private onFEFO3_KnjigaRokova_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_KnjigaRokova_PopulateGrid_MaleSifreDelegate As EndOperationDelegate
        
        Private onFEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO3_Sync_RokovaDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_Sync_RokovaDelegate As EndOperationDelegate
        
        Private onFEFO3_Sync_RokovaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO3_UpdateStavkaDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_UpdateStavkaDelegate As EndOperationDelegate
        
        Private onFEFO3_UpdateStavkaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO3_PrijenosniceDelegate As BeginOperationDelegate
        
        Private onEndFEFO3_PrijenosniceDelegate As EndOperationDelegate
        
        Private onFEFO3_PrijenosniceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Adding an operation means adding a new triple with a fresh stem and its own event,
        ''' because no delegate field is shared between operations.
        ''' </summary>
        Private onBeginPredracuni_PromjenaStatusaDelegate As BeginOperationDelegate
        
        Private onEndPredracuni_PromjenaStatusaDelegate As EndOperationDelegate
        
        Private onPredracuni_PromjenaStatusaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each Event declaration gives the class a private handler list. AddHandler and
        ''' RemoveHandler edit that list, and RaiseEvent runs the handlers one after another, in the
        ''' order they were added, on the raising thread.
        ''' </summary>
        Public Event PomDok_SnimiZaglavljeCompleted As System.EventHandler(Of PomDok_SnimiZaglavljeCompletedEventArgs)
        
        ''' <summary>
        ''' Adding the same handler twice makes it run twice per raise, and RemoveHandler removes
        ''' one copy at a time. For example, two AddHandler calls followed by one RemoveHandler
        ''' leave one active copy.
        ''' </summary>
        Public Event PomDok_SnimiZaglavljeEMICompleted As System.EventHandler(Of PomDok_SnimiZaglavljeEMICompletedEventArgs)
        
        ''' <summary>
        ''' If a handler throws, the handlers after it in the list do not run for that raise. The
        ''' exception travels back to the code that executed RaiseEvent.
        ''' </summary>
        Public Event PomDok_SnimiStavkuCompleted As System.EventHandler(Of PomDok_SnimiStavkuCompletedEventArgs)
        
        ''' <summary>
        ''' The handler list holds a reference to each handler's target object. A subscriber that
        ''' never calls RemoveHandler therefore stays reachable for as long as this client instance
        ''' does.
        ''' </summary>
        Public Event PomDok_SnimiStavkuEMICompleted As System.EventHandler(Of PomDok_SnimiStavkuEMICompletedEventArgs)
        
        ''' <summary>
        ''' With Visual Basic's relaxed delegate conversion, a handler may declare e As EventArgs or
        ''' omit both parameters and still compile. Such a handler cannot read the typed members of
        ''' PomDok_LoadZagCompletedEventArgs.
        ''' </summary>
        Public Event PomDok_LoadZagCompleted As System.EventHandler(Of PomDok_LoadZagCompletedEventArgs)
        
        ''' <summary>
        ''' A WithEvents field of this client type combined with a Handles clause attaches the
        ''' handler when an instance is assigned to the field. It detaches the handler when the
        ''' field is set to another instance or to Nothing.
        ''' </summary>
        Public Event PomDok_LoadStaCompleted As System.EventHandler(Of PomDok_LoadStaCompletedEventArgs)
        
        ''' <summary>
        ''' The event's type fixes the handler signature: handlers of PomDok_DajNoviBrojCompleted
        ''' take PomDok_DajNoviBrojCompletedEventArgs, and a handler typed with another operation's
        ''' args class does not compile here.
        ''' </summary>
        Public Event PomDok_DajNoviBrojCompleted As System.EventHandler(Of PomDok_DajNoviBrojCompletedEventArgs)
        
        Public Event PomDok_OsvjezavanjeArtikalaCompleted As System.EventHandler(Of PomDok_OsvjezavanjeArtikalaCompletedEventArgs)
        
        Public Event Ugovori_ReportCompleted As System.EventHandler(Of Ugovori_ReportCompletedEventArgs)
        
        ''' <summary>
        ''' Ugovori_Report and Ugovori_ZENDELOR_Report are separate events. A handler attached to
        ''' one is not run when the other is raised.
        ''' </summary>
        Public Event Ugovori_ZENDELOR_ReportCompleted As System.EventHandler(Of Ugovori_ZENDELOR_ReportCompletedEventArgs)
        
        Public Event PomDok_PopulateGridServisCompleted As System.EventHandler(Of PomDok_PopulateGridServisCompletedEventArgs)
        
        Public Event PomDok_ServisCompleted As System.EventHandler(Of PomDok_ServisCompletedEventArgs)
        
        Public Event PomDok_DeleteZagCompleted As System.EventHandler(Of PomDok_DeleteZagCompletedEventArgs)
        
        Public Event PomDok_DeleteStaCompleted As System.EventHandler(Of PomDok_DeleteStaCompletedEventArgs)
        
        ''' <summary>
        ''' The six PrometSmjene_ events pair PoSmjeni or PoDatumu with Report, ReportPumpe or
        ''' PumpeRekap, each with its own args type. One handler method can serve several of them
        ''' only by declaring e As EventArgs, which gives up the typed properties.
        ''' </summary>
        Public Event PomDok_CBOGodinaCompleted As System.EventHandler(Of PomDok_CBOGodinaCompletedEventArgs)
        
        Public Event PrometSmjene_PoSmjeniReportCompleted As System.EventHandler(Of PrometSmjene_PoSmjeniReportCompletedEventArgs)
        
        Public Event PrometSmjene_PoDatumuReportCompleted As System.EventHandler(Of PrometSmjene_PoDatumuReportCompletedEventArgs)
        
        Public Event PrometSmjene_PoSmjeniReportPumpeCompleted As System.EventHandler(Of PrometSmjene_PoSmjeniReportPumpeCompletedEventArgs)
        
        Public Event PrometSmjene_PoDatumuReportPumpeCompleted As System.EventHandler(Of PrometSmjene_PoDatumuReportPumpeCompletedEventArgs)
        
        Public Event PrometSmjene_PoSmjeniPumpeRekapCompleted As System.EventHandler(Of PrometSmjene_PoSmjeniPumpeRekapCompletedEventArgs)
        
        Public Event PrometSmjene_PoDatumuPumpeRekapCompleted As System.EventHandler(Of PrometSmjene_PoDatumuPumpeRekapCompletedEventArgs)
        
        ''' <summary>
        ''' A handler that updates controls is safe only if the event is raised on the thread that
        ''' owns those controls. If it is raised on any other thread, the handler has to marshal its
        ''' updates itself.
        ''' </summary>
        Public Event POS_RacunIzPredracunaCompleted As System.EventHandler(Of POS_RacunIzPredracunaCompletedEventArgs)
        
        Public Event POS_RacuniIzPredracuna2Completed As System.EventHandler(Of POS_RacuniIzPredracuna2CompletedEventArgs)
        
        Public Event KalkMP_GridCompleted As System.EventHandler(Of KalkMP_GridCompletedEventArgs)
        
        Public Event KalkMP_Grid_SviCompleted As System.EventHandler(Of KalkMP_Grid_SviCompletedEventArgs)
        
        Public Event KalkMP_Snimi_SviCompleted As System.EventHandler(Of KalkMP_Snimi_SviCompletedEventArgs)
        
        ''' <summary>
        ''' RaiseEvent on an event with no handlers does nothing and throws nothing. A caller that
        ''' starts a call before subscribing can therefore miss its result without seeing any error.
        ''' </summary>
        Public Event MaksimalniDugPartnera_PreostaloCompleted As System.EventHandler(Of MaksimalniDugPartnera_PreostaloCompletedEventArgs)
        
        Public Event Fakture_KreiranjeFaktureZavoduCompleted As System.EventHandler(Of Fakture_KreiranjeFaktureZavoduCompletedEventArgs)
        
        Public Event Fakture_KreiranjeFaktureZavoduSaFajlomCompleted As System.EventHandler(Of Fakture_KreiranjeFaktureZavoduSaFajlomCompletedEventArgs)
        
        Public Event RadniNalozi_PostojeLiPodNaloziCompleted As System.EventHandler(Of RadniNalozi_PostojeLiPodNaloziCompletedEventArgs)
        
        Public Event RadniNalozi_KreiranjePodNalogaCompleted As System.EventHandler(Of RadniNalozi_KreiranjePodNalogaCompletedEventArgs)
        
        Public Event Limiti_PopulateGridCompleted As System.EventHandler(Of Limiti_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' Nothing in these declarations ties the handler lists to the channel's lifetime, so
        ''' closing or disposing the client does not detach handlers. They remain attached until
        ''' RemoveHandler is called or the client becomes unreachable.
        ''' </summary>
        Public Event RaspolozivostArtiklaZaPOSCompleted As System.EventHandler(Of RaspolozivostArtiklaZaPOSCompletedEventArgs)
        
        Public Event Inventure_ImportCSVCompleted As System.EventHandler(Of Inventure_ImportCSVCompletedEventArgs)
        
        Public Event PomDok_ImportCSVCompleted As System.EventHandler(Of PomDok_ImportCSVCompletedEventArgs)
        
        Public Event Oboji_BezStanjaCompleted As System.EventHandler(Of Oboji_BezStanjaCompletedEventArgs)
        
        Public Event Cjenovnik_DeAktiviraj_BezPrometaCompleted As System.EventHandler(Of Cjenovnik_DeAktiviraj_BezPrometaCompletedEventArgs)
        
        Public Event Cjenovnik_DeAktiviraj_BezStanjaCompleted As System.EventHandler(Of Cjenovnik_DeAktiviraj_BezStanjaCompletedEventArgs)
        
        Public Event Barkodovi_ImportDTCompleted As System.EventHandler(Of Barkodovi_ImportDTCompletedEventArgs)
        
        Public Event SQLExportPivot_Procedura_ByteCompleted As System.EventHandler(Of SQLExportPivot_Procedura_ByteCompletedEventArgs)
        
        ''' <summary>
        ''' SQLExport_Procedura_ByteCompleted and SQLExportPivot_Procedura_ByteCompleted have
        ''' different args types. Swapping which handler goes on which event fails to compile unless
        ''' the handlers use relaxed signatures.
        ''' </summary>
        Public Event SQLExport_Procedura_ByteCompleted As System.EventHandler(Of SQLExport_Procedura_ByteCompletedEventArgs)
        
        Public Event KreirajPomDokCompleted As System.EventHandler(Of KreirajPomDokCompletedEventArgs)
        
        Public Event KreirajPomDokNormCompleted As System.EventHandler(Of KreirajPomDokNormCompletedEventArgs)
        
        ''' <summary>
        ''' These eight FEFO3_ events, down to FEFO3_PrijenosniceCompleted, each pair with the
        ''' FEFO3_ triple of the same stem declared above.
        ''' </summary>
        Public Event FEFO3_SnimiNoviArtikalCompleted As System.EventHandler(Of FEFO3_SnimiNoviArtikalCompletedEventArgs)
        
        Public Event FEFO3_StanjeArtiklaCompleted As System.EventHandler(Of FEFO3_StanjeArtiklaCompletedEventArgs)
        
        Public Event FEFO3_FaktureCompleted As System.EventHandler(Of FEFO3_FaktureCompletedEventArgs)
        
        Public Event FEFO3_KnjigaRokova_PopulateGridCompleted As System.EventHandler(Of FEFO3_KnjigaRokova_PopulateGridCompletedEventArgs)
        
        Public Event FEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompleted As System.EventHandler(Of FEFO3_KnjigaRokova_PopulateGrid_MaleSifreCompletedEventArgs)
        
        Public Event FEFO3_Sync_RokovaCompleted As System.EventHandler(Of FEFO3_Sync_RokovaCompletedEventArgs)
        
        Public Event FEFO3_UpdateStavkaCompleted As System.EventHandler(Of FEFO3_UpdateStavkaCompletedEventArgs)
        
        Public Event FEFO3_PrijenosniceCompleted As System.EventHandler(Of FEFO3_PrijenosniceCompletedEventArgs)
        
        ''' <summary>
        ''' Every event in this list uses an args type named after its own stem plus
        ''' CompletedEventArgs. A new operation's event should follow that convention so it pairs
        ''' with its triple.
        ''' </summary>
        Public Event Predracuni_PromjenaStatusaCompleted As System.EventHandler(Of Predracuni_PromjenaStatusaCompletedEventArgs)
        
    End Class
    
End Namespace
