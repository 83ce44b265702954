' Holds the asynchronous plumbing of a WCF client for the ICloudRMServisi contract: three private
' delegate fields per service operation and one public Completed event per operation. The class
' inherits ClientBase(Of ICloudRMServisi), which owns the channel, and also implements the same
' interface, so it can be passed wherever the contract type is expected. The Begin delegate, End
' delegate and SendOrPostCallback match, in that order, the three delegate parameters of
' ClientBase.InvokeAsync. That method starts a call from an Object array of inputs and ends it
' into an Object array of outputs. It then posts the completion through the SynchronizationContext
' captured when the call started. All fields and handler lists belong to the instance, so every
' form or component sharing one client shares its events and its channel state.
Namespace CloudRMServisi
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Every operation on this client owns three private fields on the instance: a
        ''' BeginOperationDelegate, an EndOperationDelegate and a SendOrPostCallback. All three
        ''' follow one naming pattern, and each set matches an &lt;Op&gt;Completed event further
        ''' down. The two operation delegates are nested types of ClientBase(Of ICloudRMServisi).
        ''' BeginOperationDelegate takes the inputs as an untyped Object array plus an AsyncCallback
        ''' and a state Object, and returns an IAsyncResult. Because inputs travel as Object(), the
        ''' position and type of each value must match the operation's parameter list. A mismatch
        ''' does not fail at compile time. It shows up only when the call runs, as a cast or index
        ''' error.
        ''' </summary>
        Private onBeginArtikalInfo_Datumi_ZaPripremniCjenDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' EndOperationDelegate takes the IAsyncResult and returns an Object array. The order of
        ''' values in that array is a contract with the code that later builds the completion args.
        ''' Changing the order on one side alone swaps or mis-casts results without any compile-time
        ''' warning.
        ''' </summary>
        Private onEndArtikalInfo_Datumi_ZaPripremniCjenDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SendOrPostCallback takes a single Object state. It is the delegate type that
        ''' SynchronizationContext.Post and AsyncOperation.Post accept. Under Windows Forms, a
        ''' context captured on the UI thread posts to that thread, where handlers may touch
        ''' controls directly. Work posted through a context captured on a worker thread has no such
        ''' guarantee.
        ''' </summary>
        Private onArtikalInfo_Datumi_ZaPripremniCjenCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The seven SkladCijene_Servis_* triples from here through the Sperovanje fields share
        ''' only a name prefix. Each has its own three delegates and its own Completed event. Two
        ''' calls from the group started back to back therefore run as independent calls, and their
        ''' completions may arrive in either order.
        ''' </summary>
        Private onBeginSkladCijene_Servis_KopirajCijeneDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' ClientBase.InvokeAsync runs the End delegate on its completion path and catches what it
        ''' throws. A service fault or a timeout at that point never reaches the code that started
        ''' the call. It arrives later as Error on the completion, and in that case no output array
        ''' is produced.
        ''' </summary>
        Private onEndSkladCijene_Servis_KopirajCijeneDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Under InvokeAsync, the single Object this callback receives is an
        ''' InvokeAsyncCompletedEventArgs. It carries the End delegate's output array as Results,
        ''' plus Error, Cancelled and UserState. It has to be cast before use, and Results is
        ''' Nothing when the End delegate threw.
        ''' </summary>
        Private onSkladCijene_Servis_KopirajCijeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SynchronizationContext that delivers a completion is the one current on the thread
        ''' that starts the call. AsyncOperationManager captures it inside InvokeAsync. Attaching
        ''' the handler from a different thread does not change where the handler runs.
        ''' </summary>
        Private onBeginSkladCijene_Servis_MarzaDelegate As BeginOperationDelegate
        
        Private onEndSkladCijene_Servis_MarzaDelegate As EndOperationDelegate
        
        Private onSkladCijene_Servis_MarzaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every delegate field in this list, it holds Nothing until something assigns it.
        ''' Invoking a delegate field that is still Nothing throws NullReferenceException.
        ''' </summary>
        Private onBeginSkladCijene_Servis_PromjenaCijeneDelegate As BeginOperationDelegate
        
        Private onEndSkladCijene_Servis_PromjenaCijeneDelegate As EndOperationDelegate
        
        Private onSkladCijene_Servis_PromjenaCijeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Nothing in the language links an onBegin, onEnd and on...Completed field to each other
        ''' or to an event; only the shared middle of the names does. Renaming one operation means
        ''' renaming its three fields and its Completed event together. A search for Marza also
        ''' lands on the MinMarza names.
        ''' </summary>
        Private onBeginSkladCijene_Servis_MinMarzaDelegate As BeginOperationDelegate
        
        Private onEndSkladCijene_Servis_MinMarzaDelegate As EndOperationDelegate
        
        Private onSkladCijene_Servis_MinMarzaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' If the starting thread has no SynchronizationContext, as on a thread-pool thread or in a
        ''' console host, AsyncOperationManager uses a default context that posts to the thread
        ''' pool. The Completed handler then runs on a pool thread and can overlap other handlers.
        ''' </summary>
        Private onBeginSkladCijene_Servis_AtraktivniDelegate As BeginOperationDelegate
        
        Private onEndSkladCijene_Servis_AtraktivniDelegate As EndOperationDelegate
        
        Private onSkladCijene_Servis_AtraktivniCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Under Windows Forms, a posted completion runs only when the UI thread pumps messages. If
        ''' that thread blocks waiting for the result, for example polling a flag in a loop or
        ''' calling WaitOne, the completion is never delivered and the form hangs.
        ''' </summary>
        Private onBeginSkladCijene_Servis_AktivirajDeaktivirajDelegate As BeginOperationDelegate
        
        Private onEndSkladCijene_Servis_AktivirajDeaktivirajDelegate As EndOperationDelegate
        
        Private onSkladCijene_Servis_AktivirajDeaktivirajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' An exception thrown by a Completed handler is raised inside the posted callback, not in
        ''' the method that started the call. Under Windows Forms it goes to the UI thread's
        ''' unhandled-exception handling. On the default pool context, an unhandled one ends the
        ''' process.
        ''' </summary>
        Private onBeginSkladCijene_Servis_SperovanjeDelegate As BeginOperationDelegate
        
        Private onEndSkladCijene_Servis_SperovanjeDelegate As EndOperationDelegate
        
        Private onSkladCijene_Servis_SperovanjeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four CD_* triples each complete through their own event. A handler attached to
        ''' CD_ImportCompleted hears nothing from the three update operations, and none of their
        ''' handlers hears an import.
        ''' </summary>
        Private onBeginCD_AzurirajSamoSifru_i_StatusDelegate As BeginOperationDelegate
        
        Private onEndCD_AzurirajSamoSifru_i_StatusDelegate As EndOperationDelegate
        
        Private onCD_AzurirajSamoSifru_i_StatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' VB identifiers ignore letter case, so the lower-case status ending here and the Status
        ''' ending in the triple above mean nothing different to the compiler. A new field whose
        ''' name differs from an existing one only by case is a duplicate declaration, not a new
        ''' member.
        ''' </summary>
        Private onBeginCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate As BeginOperationDelegate
        
        Private onEndCD_AzurirajJedanArtikal_Sifra_NC_statusDelegate As EndOperationDelegate
        
        Private onCD_AzurirajJedanArtikal_Sifra_NC_statusCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CD_AzuriranjeJednogArtikla and CD_AzurirajJedanArtikal_Sifra_NC_status are separate
        ''' operations with separate triples despite the similar wording. Which one a caller starts
        ''' decides which Completed event fires.
        ''' </summary>
        Private onBeginCD_AzuriranjeJednogArtiklaDelegate As BeginOperationDelegate
        
        Private onEndCD_AzuriranjeJednogArtiklaDelegate As EndOperationDelegate
        
        Private onCD_AzuriranjeJednogArtiklaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A call that is still outstanding when the client is aborted ends with an exception
        ''' rather than outputs. InvokeAsync reports that exception through Error on the completion.
        ''' </summary>
        Private onBeginCD_ImportDelegate As BeginOperationDelegate
        
        Private onEndCD_ImportDelegate As EndOperationDelegate
        
        Private onCD_ImportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InvokeAsync also catches exceptions thrown while the Begin delegate runs, such as an
        ''' invalid cast of one of the Object() inputs, and reports them as Error on the completion.
        ''' The starting call therefore returns normally even when the request never went out.
        ''' </summary>
        Private onBeginOsvjeziNCnaFakturiDelegate As BeginOperationDelegate
        
        Private onEndOsvjeziNCnaFakturiDelegate As EndOperationDelegate
        
        Private onOsvjeziNCnaFakturiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When the Begin call completes synchronously, InvokeAsync runs the End delegate at once.
        ''' It still posts the completion through the captured context, so a handler never runs
        ''' inside the stack of the call that started it.
        ''' </summary>
        Private onBeginPrenesiFakturuNaNovoSkladisteDelegate As BeginOperationDelegate
        
        Private onEndPrenesiFakturuNaNovoSkladisteDelegate As EndOperationDelegate
        
        Private onPrenesiFakturuNaNovoSkladisteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPromjenaPartneraNaDokumentuDelegate As BeginOperationDelegate
        
        Private onEndPromjenaPartneraNaDokumentuDelegate As EndOperationDelegate
        
        Private onPromjenaPartneraNaDokumentuCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Outputs come back from the End delegate as an Object() in a fixed order. An out or ByRef
        ''' parameter added to an operation changes that array's length and order, so the End side
        ''' and the code reading Results must change together.
        ''' </summary>
        Private onBeginLoadZavisniTrosakDelegate As BeginOperationDelegate
        
        Private onEndLoadZavisniTrosakDelegate As EndOperationDelegate
        
        Private onLoadZavisniTrosakCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The PopulateGrid* operations in this list each have their own triple and event. A grid
        ''' filled from one of them is not refreshed when another completes, so each view has to
        ''' start and handle its own call.
        ''' </summary>
        Private onBeginPopulateGridOstaliZagDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridOstaliZagDelegate As EndOperationDelegate
        
        Private onPopulateGridOstaliZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridOstaliStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridOstaliStaDelegate As EndOperationDelegate
        
        Private onPopulateGridOstaliStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DebuggerStepThroughAttribute on the class makes the debugger step over its members.
        ''' Stepping from a call site goes straight past the client, so break inside the Completed
        ''' handlers to look at results.
        ''' </summary>
        Private onBeginPopulateGridNivInvZagDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNivInvZagDelegate As EndOperationDelegate
        
        Private onPopulateGridNivInvZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completions are not ordered with each other. A handler for this call may run after the
        ''' completion of a call that was started later on the same client.
        ''' </summary>
        Private onBeginStanjeSaldoArtiklaNaSkladistuDelegate As BeginOperationDelegate
        
        Private onEndStanjeSaldoArtiklaNaSkladistuDelegate As EndOperationDelegate
        
        Private onStanjeSaldoArtiklaNaSkladistuCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Both Inventure_* triples are instance fields, like every field here, so two client
        ''' instances never share them. Calls made on different instances complete through different
        ''' events, even for the same operation.
        ''' </summary>
        Private onBeginInventure_SpajanjeSifriAzuriranjeStanjaDelegate As BeginOperationDelegate
        
        Private onEndInventure_SpajanjeSifriAzuriranjeStanjaDelegate As EndOperationDelegate
        
        Private onInventure_SpajanjeSifriAzuriranjeStanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInventure_DodavanjeKnjigovodstvenihSifriDelegate As BeginOperationDelegate
        
        Private onEndInventure_DodavanjeKnjigovodstvenihSifriDelegate As EndOperationDelegate
        
        Private onInventure_DodavanjeKnjigovodstvenihSifriCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Normativi group spans the PopulateGridNormativi, DeleteZagNorm and DeleteStaNorm,
        ''' SnimiZag and SnimiSta, LoadZag and LoadSta, and Normativi_TipviZaMRU triples. None
        ''' shares delegates or an event with another.
        ''' </summary>
        Private onBeginPopulateGridNormativiZagDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNormativiZagDelegate As EndOperationDelegate
        
        Private onPopulateGridNormativiZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridNormativiStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNormativiStaDelegate As EndOperationDelegate
        
        Private onPopulateGridNormativiStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteZagNormDelegate As BeginOperationDelegate
        
        Private onEndDeleteZagNormDelegate As EndOperationDelegate
        
        Private onDeleteZagNormCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDeleteStaNormDelegate As BeginOperationDelegate
        
        Private onEndDeleteStaNormDelegate As EndOperationDelegate
        
        Private onDeleteStaNormCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A save and a load of the same data, started together on one client, are two independent
        ''' calls. The load's completion can arrive first, carrying data from before the save.
        ''' </summary>
        Private onBeginSnimiZagNormativiDelegate As BeginOperationDelegate
        
        Private onEndSnimiZagNormativiDelegate As EndOperationDelegate
        
        Private onSnimiZagNormativiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimiStaNormativiDelegate As BeginOperationDelegate
        
        Private onEndSnimiStaNormativiDelegate As EndOperationDelegate
        
        Private onSnimiStaNormativiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SnimiStaNormativi is a prefix of SnimiStaNormativiPrekoCopy, so a search for the shorter
        ''' name lands on both triples and both events. They are separate operations with separate
        ''' completions.
        ''' </summary>
        Private onBeginSnimiStaNormativiPrekoCopyDelegate As BeginOperationDelegate
        
        Private onEndSnimiStaNormativiPrekoCopyDelegate As EndOperationDelegate
        
        Private onSnimiStaNormativiPrekoCopyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLoadZagNormativiDelegate As BeginOperationDelegate
        
        Private onEndLoadZagNormativiDelegate As EndOperationDelegate
        
        Private onLoadZagNormativiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLoadStaNormativiDelegate As BeginOperationDelegate
        
        Private onEndLoadStaNormativiDelegate As EndOperationDelegate
        
        Private onLoadStaNormativiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three Rascjep_* triples are not adjacent: Normativi_TipviZaMRU sits between them.
        ''' Field order here has no effect at run time, because the position of a field does not tie
        ''' it to any event.
        ''' </summary>
        Private onBeginRascjep_PopulateGridManuelniDelegate As BeginOperationDelegate
        
        Private onEndRascjep_PopulateGridManuelniDelegate As EndOperationDelegate
        
        Private onRascjep_PopulateGridManuelniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginNormativi_TipviZaMRUDelegate As BeginOperationDelegate
        
        Private onEndNormativi_TipviZaMRUDelegate As EndOperationDelegate
        
        Private onNormativi_TipviZaMRUCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRascjep_PoPrijenosniciDelegate As BeginOperationDelegate
        
        Private onEndRascjep_PoPrijenosniciDelegate As EndOperationDelegate
        
        Private onRascjep_PoPrijenosniciCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRascjep_OstaliPoDefinicijiDelegate As BeginOperationDelegate
        
        Private onEndRascjep_OstaliPoDefinicijiDelegate As EndOperationDelegate
        
        Private onRascjep_OstaliPoDefinicijiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The RadniNalog_ and RadniNalozi_ prefixes differ by more than one letter, so a search on
        ''' either misses the other's triples. LoadZagRN uses neither prefix.
        ''' </summary>
        Private onBeginLoadZagRNDelegate As BeginOperationDelegate
        
        Private onEndLoadZagRNDelegate As EndOperationDelegate
        
        Private onLoadZagRNCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalog_GridCijepanjeNalogaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalog_GridCijepanjeNalogaDelegate As EndOperationDelegate
        
        Private onRadniNalog_GridCijepanjeNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A call that gets no reply within the binding's send timeout ends with a TimeoutException
        ''' in Error. That does not show whether the service did the work, so a call retried from
        ''' the handler can run twice on the service.
        ''' </summary>
        Private onBeginRadniNalozi_CijepanjePostojecegDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_CijepanjePostojecegDelegate As EndOperationDelegate
        
        Private onRadniNalozi_CijepanjePostojecegCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_RasporedMaterijalaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_RasporedMaterijalaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_RasporedMaterijalaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridPomocneEvidencijeDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridPomocneEvidencijeDelegate As EndOperationDelegate
        
        Private onPopulateGridPomocneEvidencijeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPRI_RasporedZavisnihTroskovaDelegate As BeginOperationDelegate
        
        Private onEndPRI_RasporedZavisnihTroskovaDelegate As EndOperationDelegate
        
        Private onPRI_RasporedZavisnihTroskovaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These fields are Private, so a derived class cannot read or replace them. A derived
        ''' class can still call ClientBase's Protected InvokeAsync with delegates of its own.
        ''' </summary>
        Private onBeginPRI_PrintIzvjestajeDelegate As BeginOperationDelegate
        
        Private onEndPRI_PrintIzvjestajeDelegate As EndOperationDelegate
        
        Private onPRI_PrintIzvjestajeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginServisi_ExportDeklaracijaDelegate As BeginOperationDelegate
        
        Private onEndServisi_ExportDeklaracijaDelegate As EndOperationDelegate
        
        Private onServisi_ExportDeklaracijaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Servisi_ExportDeklaracija is a prefix of Servisi_ExportDeklaracijaCSV, but they are
        ''' separate operations. A handler attached to the CSV event is not called when the other
        ''' export finishes.
        ''' </summary>
        Private onBeginServisi_ExportDeklaracijaCSVDelegate As BeginOperationDelegate
        
        Private onEndServisi_ExportDeklaracijaCSVDelegate As EndOperationDelegate
        
        Private onServisi_ExportDeklaracijaCSVCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate As BeginOperationDelegate
        
        Private onEndArtikalInfo_ProdajaNabavkaMjeseci_SelreniaDelegate As EndOperationDelegate
        
        Private onArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for onBeginArtikalInfo matches seven fields in this list: this one, and those
        ''' for ArtikalInfo_Datumi_ZaPripremniCjen, ArtikalInfo_ProdajaNabavkaMjeseci_Selrenia,
        ''' ArtikalInfo_Datumi, ArtikalInfoPoDokumentu, ArtikalInfoEMI and ArtikalInfoNabavka. Use
        ''' the full name when changing one of them.
        ''' </summary>
        Private onBeginArtikalInfoDelegate As BeginOperationDelegate
        
        Private onEndArtikalInfoDelegate As EndOperationDelegate
        
        Private onArtikalInfoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginArtikalInfo_DatumiDelegate As BeginOperationDelegate
        
        Private onEndArtikalInfo_DatumiDelegate As EndOperationDelegate
        
        Private onArtikalInfo_DatumiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginArtikalInfoPoDokumentuDelegate As BeginOperationDelegate
        
        Private onEndArtikalInfoPoDokumentuDelegate As EndOperationDelegate
        
        Private onArtikalInfoPoDokumentuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginArtikalInfoEMIDelegate As BeginOperationDelegate
        
        Private onEndArtikalInfoEMIDelegate As EndOperationDelegate
        
        Private onArtikalInfoEMICompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginArtikalInfoNabavkaDelegate As BeginOperationDelegate
        
        Private onEndArtikalInfoNabavkaDelegate As EndOperationDelegate
        
        Private onArtikalInfoNabavkaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PopulateGridNaloga_RobnoVN and PopulateGridNaloga_Nalozi join their words with an
        ''' underscore after PopulateGridNaloga, unlike the other PopulateGrid* names. A search for
        ''' PopulateGridNaloga finds only these two triples.
        ''' </summary>
        Private onBeginPopulateGridNaloga_RobnoVNDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNaloga_RobnoVNDelegate As EndOperationDelegate
        
        Private onPopulateGridNaloga_RobnoVNCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridNaloga_NaloziDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNaloga_NaloziDelegate As EndOperationDelegate
        
        Private onPopulateGridNaloga_NaloziCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ProdajaArtiklaInfo does not begin with ArtikalInfo. A search on that prefix does not
        ''' find it, even though the words overlap.
        ''' </summary>
        Private onBeginProdajaArtiklaInfoDelegate As BeginOperationDelegate
        
        Private onEndProdajaArtiklaInfoDelegate As EndOperationDelegate
        
        Private onProdajaArtiklaInfoCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The PovratNaloga_* group has three triples: Grid and Povrat here, and SamoRM declared
        ''' much further down. A search is the reliable way to reach all three.
        ''' </summary>
        Private onBeginPovratNaloga_GridDelegate As BeginOperationDelegate
        
        Private onEndPovratNaloga_GridDelegate As EndOperationDelegate
        
        Private onPovratNaloga_GridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPovratNaloga_PovratDelegate As BeginOperationDelegate
        
        Private onEndPovratNaloga_PovratDelegate As EndOperationDelegate
        
        Private onPovratNaloga_PovratCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RM_Lista_Partnera and RM_Lista_Primalaca are separate triples. RM_Detalji_Knjizenja near
        ''' the end of the list shares their RM_ prefix.
        ''' </summary>
        Private onBeginRM_Lista_PartneraDelegate As BeginOperationDelegate
        
        Private onEndRM_Lista_PartneraDelegate As EndOperationDelegate
        
        Private onRM_Lista_PartneraCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRM_Lista_PrimalacaDelegate As BeginOperationDelegate
        
        Private onEndRM_Lista_PrimalacaDelegate As EndOperationDelegate
        
        Private onRM_Lista_PrimalacaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A search for PopulateGridRN matches five triples: these three, plus
        ''' PopulateGridRNServisiZag and PopulateGridRNServisiSta further down. Each raises its own
        ''' event.
        ''' </summary>
        Private onBeginPopulateGridRNServisaZaServiseDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridRNServisaZaServiseDelegate As EndOperationDelegate
        
        Private onPopulateGridRNServisaZaServiseCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridRNZaServiseDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridRNZaServiseDelegate As EndOperationDelegate
        
        Private onPopulateGridRNZaServiseCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridRNZaVozilaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridRNZaVozilaDelegate As EndOperationDelegate
        
        Private onPopulateGridRNZaVozilaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Prijenosnice_* triples run from here to Prijenosnice_PravljenjeOdRadnihNaloga, with
        ''' PomocniDokumenti_PopulateZaCjenovnikServis between them. A search for Prijenosnice_
        ''' finds seven triples and skips that one.
        ''' </summary>
        Private onBeginPrijenosnice_DonosNedostajucihKolicinaDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_DonosNedostajucihKolicinaDelegate As EndOperationDelegate
        
        Private onPrijenosnice_DonosNedostajucihKolicinaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrijenosnice_PraznjenjePolaznogSkladistaDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_PraznjenjePolaznogSkladistaDelegate As EndOperationDelegate
        
        Private onPrijenosnice_PraznjenjePolaznogSkladistaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrijenosnice_PravljenjeOdKalkulacijeDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_PravljenjeOdKalkulacijeDelegate As EndOperationDelegate
        
        Private onPrijenosnice_PravljenjeOdKalkulacijeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrijenosnice_PravljenjeOdInventureDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_PravljenjeOdInventureDelegate As EndOperationDelegate
        
        Private onPrijenosnice_PravljenjeOdInventureCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrijenosnice_PopulateKalkulacijeZaSerivsDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_PopulateKalkulacijeZaSerivsDelegate As EndOperationDelegate
        
        Private onPrijenosnice_PopulateKalkulacijeZaSerivsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPomocniDokumenti_PopulateZaCjenovnikServisDelegate As BeginOperationDelegate
        
        Private onEndPomocniDokumenti_PopulateZaCjenovnikServisDelegate As EndOperationDelegate
        
        Private onPomocniDokumenti_PopulateZaCjenovnikServisCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrijenosnice_PopulateInventureZaServisDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_PopulateInventureZaServisDelegate As EndOperationDelegate
        
        Private onPrijenosnice_PopulateInventureZaServisCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrijenosnice_PravljenjeOdRadnihNalogaDelegate As BeginOperationDelegate
        
        Private onEndPrijenosnice_PravljenjeOdRadnihNalogaDelegate As EndOperationDelegate
        
        Private onPrijenosnice_PravljenjeOdRadnihNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The thirteen POS_* triples run from here to POS_PrenosStolova. Each has its own event,
        ''' so code that starts several of them needs a handler for every operation whose result it
        ''' uses.
        ''' </summary>
        Private onBeginPOS_LoadKasuDelegate As BeginOperationDelegate
        
        Private onEndPOS_LoadKasuDelegate As EndOperationDelegate
        
        Private onPOS_LoadKasuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_SnimiKasuDelegate As BeginOperationDelegate
        
        Private onEndPOS_SnimiKasuDelegate As EndOperationDelegate
        
        Private onPOS_SnimiKasuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_ReklamiraniPrekoBFDelegate As BeginOperationDelegate
        
        Private onEndPOS_ReklamiraniPrekoBFDelegate As EndOperationDelegate
        
        Private onPOS_ReklamiraniPrekoBFCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_LoadStolovaDelegate As BeginOperationDelegate
        
        Private onEndPOS_LoadStolovaDelegate As EndOperationDelegate
        
        Private onPOS_LoadStolovaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_GridNarudzbiZaStoDelegate As BeginOperationDelegate
        
        Private onEndPOS_GridNarudzbiZaStoDelegate As EndOperationDelegate
        
        Private onPOS_GridNarudzbiZaStoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_OznaciNaruzbeKaoZatvoreneDelegate As BeginOperationDelegate
        
        Private onEndPOS_OznaciNaruzbeKaoZatvoreneDelegate As EndOperationDelegate
        
        Private onPOS_OznaciNaruzbeKaoZatvoreneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_SmjeneNaKasiDelegate As BeginOperationDelegate
        
        Private onEndPOS_SmjeneNaKasiDelegate As EndOperationDelegate
        
        Private onPOS_SmjeneNaKasiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' POS_PrometSmjene is a prefix of POS_PrometSmjene_DOS, so a search for the shorter name
        ''' matches both triples and both events.
        ''' </summary>
        Private onBeginPOS_PrometSmjene_DOSDelegate As BeginOperationDelegate
        
        Private onEndPOS_PrometSmjene_DOSDelegate As EndOperationDelegate
        
        Private onPOS_PrometSmjene_DOSCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_PrometSmjeneDelegate As BeginOperationDelegate
        
        Private onEndPOS_PrometSmjeneDelegate As EndOperationDelegate
        
        Private onPOS_PrometSmjeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_PregledSmjeneTouchDelegate As BeginOperationDelegate
        
        Private onEndPOS_PregledSmjeneTouchDelegate As EndOperationDelegate
        
        Private onPOS_PregledSmjeneTouchCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_KrajSmjeneDelegate As BeginOperationDelegate
        
        Private onEndPOS_KrajSmjeneDelegate As EndOperationDelegate
        
        Private onPOS_KrajSmjeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_SnimiGrupaPrintDelegate As BeginOperationDelegate
        
        Private onEndPOS_SnimiGrupaPrintDelegate As EndOperationDelegate
        
        Private onPOS_SnimiGrupaPrintCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPOS_PrenosStolovaDelegate As BeginOperationDelegate
        
        Private onEndPOS_PrenosStolovaDelegate As EndOperationDelegate
        
        Private onPOS_PrenosStolovaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MenadzerIsporuka_OsvjeziIsporuke is a prefix of MenadzerIsporuka_OsvjeziIsporukeReversa.
        ''' The two are distinct operations with distinct events.
        ''' </summary>
        Private onBeginMenadzerIsporuka_OsvjeziIsporukeDelegate As BeginOperationDelegate
        
        Private onEndMenadzerIsporuka_OsvjeziIsporukeDelegate As EndOperationDelegate
        
        Private onMenadzerIsporuka_OsvjeziIsporukeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginMenadzerIsporuka_OsvjeziIsporukeReversaDelegate As BeginOperationDelegate
        
        Private onEndMenadzerIsporuka_OsvjeziIsporukeReversaDelegate As EndOperationDelegate
        
        Private onMenadzerIsporuka_OsvjeziIsporukeReversaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TenderiOdobrenja_PopulateGridSta has no underscore after Tenderi. A search for Tenderi_
        ''' finds the eight other tender triples but not that one.
        ''' </summary>
        Private onBeginTenderi_PopulateGridZagDelegate As BeginOperationDelegate
        
        Private onEndTenderi_PopulateGridZagDelegate As EndOperationDelegate
        
        Private onTenderi_PopulateGridZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderi_PopulateGridStaDelegate As BeginOperationDelegate
        
        Private onEndTenderi_PopulateGridStaDelegate As EndOperationDelegate
        
        Private onTenderi_PopulateGridStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderiOdobrenja_PopulateGridStaDelegate As BeginOperationDelegate
        
        Private onEndTenderiOdobrenja_PopulateGridStaDelegate As EndOperationDelegate
        
        Private onTenderiOdobrenja_PopulateGridStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderi_LoadZagDelegate As BeginOperationDelegate
        
        Private onEndTenderi_LoadZagDelegate As EndOperationDelegate
        
        Private onTenderi_LoadZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderi_LoadStaDelegate As BeginOperationDelegate
        
        Private onEndTenderi_LoadStaDelegate As EndOperationDelegate
        
        Private onTenderi_LoadStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderi_SnimiZagDelegate As BeginOperationDelegate
        
        Private onEndTenderi_SnimiZagDelegate As EndOperationDelegate
        
        Private onTenderi_SnimiZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderi_SnimiStaDelegate As BeginOperationDelegate
        
        Private onEndTenderi_SnimiStaDelegate As EndOperationDelegate
        
        Private onTenderi_SnimiStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderi_DeleteZagDelegate As BeginOperationDelegate
        
        Private onEndTenderi_DeleteZagDelegate As EndOperationDelegate
        
        Private onTenderi_DeleteZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTenderi_DeleteStaDelegate As BeginOperationDelegate
        
        Private onEndTenderi_DeleteStaDelegate As EndOperationDelegate
        
        Private onTenderi_DeleteStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' If the channel behind this client faults, later calls on the same instance fail too. The
        ''' instance then has to be aborted and replaced, and every Completed handler attached
        ''' again, because handlers belong to the old instance.
        ''' </summary>
        Private onBeginReport_PrometArtikalaDelegate As BeginOperationDelegate
        
        Private onEndReport_PrometArtikalaDelegate As EndOperationDelegate
        
        Private onReport_PrometArtikalaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_ProizvedeniArtikliDelegate As BeginOperationDelegate
        
        Private onEndReport_ProizvedeniArtikliDelegate As EndOperationDelegate
        
        Private onReport_ProizvedeniArtikliCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRobniDokumenti_UbacivanjeTKMDelegate As BeginOperationDelegate
        
        Private onEndRobniDokumenti_UbacivanjeTKMDelegate As EndOperationDelegate
        
        Private onRobniDokumenti_UbacivanjeTKMCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginZaduge_SnimiDelegate As BeginOperationDelegate
        
        Private onEndZaduge_SnimiDelegate As EndOperationDelegate
        
        Private onZaduge_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginZaduge_SpojiDokumenteDelegate As BeginOperationDelegate
        
        Private onEndZaduge_SpojiDokumenteDelegate As EndOperationDelegate
        
        Private onZaduge_SpojiDokumenteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Close on a faulted client throws. Ending a Using block around this client can therefore
        ''' throw and hide the error that faulted it. Abort ends the client without throwing.
        ''' </summary>
        Private onBeginFakture_PrometPoNacinuPlacanjaDelegate As BeginOperationDelegate
        
        Private onEndFakture_PrometPoNacinuPlacanjaDelegate As EndOperationDelegate
        
        Private onFakture_PrometPoNacinuPlacanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridRNServisiZagDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridRNServisiZagDelegate As EndOperationDelegate
        
        Private onPopulateGridRNServisiZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridRNServisiStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridRNServisiStaDelegate As EndOperationDelegate
        
        Private onPopulateGridRNServisiStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrintLabeleDelegate As BeginOperationDelegate
        
        Private onEndPrintLabeleDelegate As EndOperationDelegate
        
        Private onPrintLabeleCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UprosjecenjeNC_PopulateNalozi is a prefix of UprosjecenjeNC_PopulateNalozi_Top. The four
        ''' UprosjecenjeNC_* triples each raise their own event.
        ''' </summary>
        Private onBeginUprosjecenjeNC_PopulateNaloziDelegate As BeginOperationDelegate
        
        Private onEndUprosjecenjeNC_PopulateNaloziDelegate As EndOperationDelegate
        
        Private onUprosjecenjeNC_PopulateNaloziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUprosjecenjeNC_PopulateNalozi_TopDelegate As BeginOperationDelegate
        
        Private onEndUprosjecenjeNC_PopulateNalozi_TopDelegate As EndOperationDelegate
        
        Private onUprosjecenjeNC_PopulateNalozi_TopCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUprosjecenjeNC_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndUprosjecenjeNC_PopulateGridDelegate As EndOperationDelegate
        
        Private onUprosjecenjeNC_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUprosjecenjeNC_UprosjeciDelegate As BeginOperationDelegate
        
        Private onEndUprosjecenjeNC_UprosjeciDelegate As EndOperationDelegate
        
        Private onUprosjecenjeNC_UprosjeciCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The five FaktureNP_* triples are PopulateNalozi, PopulateGrid, Knjizi, PopulateUplate
        ''' and SnimiNP. A search for Fakture_ does not match them, because NP sits before the
        ''' underscore.
        ''' </summary>
        Private onBeginFaktureNP_PopulateNaloziDelegate As BeginOperationDelegate
        
        Private onEndFaktureNP_PopulateNaloziDelegate As EndOperationDelegate
        
        Private onFaktureNP_PopulateNaloziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktureNP_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndFaktureNP_PopulateGridDelegate As EndOperationDelegate
        
        Private onFaktureNP_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktureNP_KnjiziDelegate As BeginOperationDelegate
        
        Private onEndFaktureNP_KnjiziDelegate As EndOperationDelegate
        
        Private onFaktureNP_KnjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktureNP_PopulateUplateDelegate As BeginOperationDelegate
        
        Private onEndFaktureNP_PopulateUplateDelegate As EndOperationDelegate
        
        Private onFaktureNP_PopulateUplateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktureNP_SnimiNPDelegate As BeginOperationDelegate
        
        Private onEndFaktureNP_SnimiNPDelegate As EndOperationDelegate
        
        Private onFaktureNP_SnimiNPCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PrintLabele is a prefix of PrintLabele_Cjenovnik, so the shorter name matches both
        ''' triples and both Completed events.
        ''' </summary>
        Private onBeginPrintLabele_CjenovnikDelegate As BeginOperationDelegate
        
        Private onEndPrintLabele_CjenovnikDelegate As EndOperationDelegate
        
        Private onPrintLabele_CjenovnikCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFakture_IzmjenaPrimaocaDelegate As BeginOperationDelegate
        
        Private onEndFakture_IzmjenaPrimaocaDelegate As EndOperationDelegate
        
        Private onFakture_IzmjenaPrimaocaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPovratNaloga_SamoRMDelegate As BeginOperationDelegate
        
        Private onEndPovratNaloga_SamoRMDelegate As EndOperationDelegate
        
        Private onPovratNaloga_SamoRMCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRM_Detalji_KnjizenjaDelegate As BeginOperationDelegate
        
        Private onEndRM_Detalji_KnjizenjaDelegate As EndOperationDelegate
        
        Private onRM_Detalji_KnjizenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Faktura_iz_Kalkulacije begins with Faktura, not Fakture, so searches for the Fakture
        ''' names skip it.
        ''' </summary>
        Private onBeginFaktura_iz_KalkulacijeDelegate As BeginOperationDelegate
        
        Private onEndFaktura_iz_KalkulacijeDelegate As EndOperationDelegate
        
        Private onFaktura_iz_KalkulacijeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginZaduge_SpajanjeDvijeKalkulacijeDelegate As BeginOperationDelegate
        
        Private onEndZaduge_SpajanjeDvijeKalkulacijeDelegate As EndOperationDelegate
        
        Private onZaduge_SpajanjeDvijeKalkulacijeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRobniDokumenti_UbacivanjeOznakaDelegate As BeginOperationDelegate
        
        Private onEndRobniDokumenti_UbacivanjeOznakaDelegate As EndOperationDelegate
        
        Private onRobniDokumenti_UbacivanjeOznakaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Implements ICloudRMServisi means the class must supply every member of that interface.
        ''' An operation added to the contract breaks the build until this client supplies it as
        ''' well. Following the pattern here, it would also get its own three fields and Completed
        ''' event.
        ''' </summary>
        Private onBeginRN_OdStavkiPrijenosnice_PopulateDGDelegate As BeginOperationDelegate
        
        Private onEndRN_OdStavkiPrijenosnice_PopulateDGDelegate As EndOperationDelegate
        
        Private onRN_OdStavkiPrijenosnice_PopulateDGCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every &lt;Op&gt;Completed event is an ordinary VB event on this client instance. A
        ''' handler attached after the event has been raised does not see that completion, so attach
        ''' before starting the call. AddHandler with the same method twice runs it twice. A form
        ''' that reuses one client and attaches on every call path will therefore repeat its work
        ''' once per extra attachment, for example saving twice after the second attach. With no
        ''' handler attached, raising the event does nothing, so nobody is told about the result or
        ''' about an error. An attached handler holds a reference to its target, which keeps a form
        ''' alive as long as the client is reachable, unless RemoveHandler is called.
        ''' </summary>
        Public Event ArtikalInfo_Datumi_ZaPripremniCjenCompleted As EventHandler(Of ArtikalInfo_Datumi_ZaPripremniCjenCompletedEventArgs)
        
        ''' <summary>
        ''' All SkladCijene_Servis_* completions have their own args types. Like every type here,
        ''' they derive from AsyncCompletedEventArgs, so check Error and Cancelled before reading
        ''' anything else.
        ''' </summary>
        Public Event SkladCijene_Servis_KopirajCijeneCompleted As EventHandler(Of SkladCijene_Servis_KopirajCijeneCompletedEventArgs)
        
        ''' <summary>
        ''' VB relaxed delegate conversion lets a handler declared with e As
        ''' System.ComponentModel.AsyncCompletedEventArgs be attached to this event or any other
        ''' Completed event here. That is enough for one shared method that checks Error. Reading a
        ''' result still needs the dedicated args type.
        ''' </summary>
        Public Event SkladCijene_Servis_MarzaCompleted As EventHandler(Of SkladCijene_Servis_MarzaCompletedEventArgs)
        
        Public Event SkladCijene_Servis_PromjenaCijeneCompleted As EventHandler(Of SkladCijene_Servis_PromjenaCijeneCompletedEventArgs)
        
        Public Event SkladCijene_Servis_MinMarzaCompleted As EventHandler(Of SkladCijene_Servis_MinMarzaCompletedEventArgs)
        
        Public Event SkladCijene_Servis_AtraktivniCompleted As EventHandler(Of SkladCijene_Servis_AtraktivniCompletedEventArgs)
        
        Public Event SkladCijene_Servis_AktivirajDeaktivirajCompleted As EventHandler(Of SkladCijene_Servis_AktivirajDeaktivirajCompletedEventArgs)
        
        Public Event SkladCijene_Servis_SperovanjeCompleted As EventHandler(Of SkladCijene_Servis_SperovanjeCompletedEventArgs)
        
        ''' <summary>
        ''' For each event, VB declares a hidden backing field named after it with Event appended,
        ''' here CD_AzurirajSamoSifru_i_StatusCompletedEvent. A member with that name anywhere in
        ''' the class collides with it.
        ''' </summary>
        Public Event CD_AzurirajSamoSifru_i_StatusCompleted As EventHandler(Of CD_AzurirajSamoSifru_i_StatusCompletedEventArgs)
        
        Public Event CD_AzurirajJedanArtikal_Sifra_NC_statusCompleted As EventHandler(Of CD_AzurirajJedanArtikal_Sifra_NC_statusCompletedEventArgs)
        
        Public Event CD_AzuriranjeJednogArtiklaCompleted As EventHandler(Of CD_AzuriranjeJednogArtiklaCompletedEventArgs)
        
        ''' <summary>
        ''' Handlers run in the order they were attached. If one throws, the handlers attached after
        ''' it do not run for that completion, because multicast invocation stops at the exception.
        ''' </summary>
        Public Event CD_ImportCompleted As EventHandler(Of CD_ImportCompletedEventArgs)
        
        Public Event OsvjeziNCnaFakturiCompleted As EventHandler(Of OsvjeziNCnaFakturiCompletedEventArgs)
        
        Public Event PrenesiFakturuNaNovoSkladisteCompleted As EventHandler(Of PrenesiFakturuNaNovoSkladisteCompletedEventArgs)
        
        Public Event PromjenaPartneraNaDokumentuCompleted As EventHandler(Of PromjenaPartneraNaDokumentuCompletedEventArgs)
        
        Public Event LoadZavisniTrosakCompleted As EventHandler(Of LoadZavisniTrosakCompletedEventArgs)
        
        ''' <summary>
        ''' RaiseEvent works only inside the class that declares the event. Neither a form nor a
        ''' derived class can raise it to replay or simulate a completion.
        ''' </summary>
        Public Event PopulateGridOstaliZagCompleted As EventHandler(Of PopulateGridOstaliZagCompletedEventArgs)
        
        Public Event PopulateGridOstaliStaCompleted As EventHandler(Of PopulateGridOstaliStaCompletedEventArgs)
        
        Public Event PopulateGridNivInvZagCompleted As EventHandler(Of PopulateGridNivInvZagCompletedEventArgs)
        
        Public Event StanjeSaldoArtiklaNaSkladistuCompleted As EventHandler(Of StanjeSaldoArtiklaNaSkladistuCompletedEventArgs)
        
        ''' <summary>
        ''' A form can hold the client in a WithEvents variable and use Handles clauses. Assigning a
        ''' new instance to that variable detaches the Handles methods from the old instance and
        ''' attaches them to the new one. Setting it to Nothing detaches them.
        ''' </summary>
        Public Event Inventure_SpajanjeSifriAzuriranjeStanjaCompleted As EventHandler(Of Inventure_SpajanjeSifriAzuriranjeStanjaCompletedEventArgs)
        
        Public Event Inventure_DodavanjeKnjigovodstvenihSifriCompleted As EventHandler(Of Inventure_DodavanjeKnjigovodstvenihSifriCompletedEventArgs)
        
        Public Event PopulateGridNormativiZagCompleted As EventHandler(Of PopulateGridNormativiZagCompletedEventArgs)
        
        Public Event PopulateGridNormativiStaCompleted As EventHandler(Of PopulateGridNormativiStaCompletedEventArgs)
        
        ''' <summary>
        ''' Compare with DeleteStaNormCompleted below: only this delete of the pair has a dedicated
        ''' args type.
        ''' </summary>
        Public Event DeleteZagNormCompleted As EventHandler(Of DeleteZagNormCompletedEventArgs)
        
        ''' <summary>
        ''' DeleteStaNormCompleted uses plain AsyncCompletedEventArgs, while DeleteZagNormCompleted
        ''' just above has a type of its own. The base type has no Result member, so a handler gets
        ''' only Error, Cancelled and UserState. Code that handles both delete events through one
        ''' path must not expect a value back from the Sta one.
        ''' </summary>
        Public Event DeleteStaNormCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' RemoveHandler with a method that was attached twice removes only one of the two
        ''' attachments. Removing a handler that is not attached does nothing and raises no error.
        ''' </summary>
        Public Event SnimiZagNormativiCompleted As EventHandler(Of SnimiZagNormativiCompletedEventArgs)
        
        Public Event SnimiStaNormativiCompleted As EventHandler(Of SnimiStaNormativiCompletedEventArgs)
        
        Public Event SnimiStaNormativiPrekoCopyCompleted As EventHandler(Of SnimiStaNormativiPrekoCopyCompletedEventArgs)
        
        Public Event LoadZagNormativiCompleted As EventHandler(Of LoadZagNormativiCompletedEventArgs)
        
        Public Event LoadStaNormativiCompleted As EventHandler(Of LoadStaNormativiCompletedEventArgs)
        
        ''' <summary>
        ''' The handler list is read at the moment the event is raised. A handler added by another
        ''' handler during that raise does not run for the current completion, only for later ones.
        ''' </summary>
        Public Event Rascjep_PopulateGridManuelniCompleted As EventHandler(Of Rascjep_PopulateGridManuelniCompletedEventArgs)
        
        Public Event Normativi_TipviZaMRUCompleted As EventHandler(Of Normativi_TipviZaMRUCompletedEventArgs)
        
        Public Event Rascjep_PoPrijenosniciCompleted As EventHandler(Of Rascjep_PoPrijenosniciCompletedEventArgs)
        
        Public Event Rascjep_OstaliPoDefinicijiCompleted As EventHandler(Of Rascjep_OstaliPoDefinicijiCompletedEventArgs)
        
        Public Event LoadZagRNCompleted As EventHandler(Of LoadZagRNCompletedEventArgs)
        
        Public Event RadniNalog_GridCijepanjeNalogaCompleted As EventHandler(Of RadniNalog_GridCijepanjeNalogaCompletedEventArgs)
        
        Public Event RadniNalozi_CijepanjePostojecegCompleted As EventHandler(Of RadniNalozi_CijepanjePostojecegCompletedEventArgs)
        
        Public Event RadniNalozi_RasporedMaterijalaCompleted As EventHandler(Of RadniNalozi_RasporedMaterijalaCompletedEventArgs)
        
        Public Event PopulateGridPomocneEvidencijeCompleted As EventHandler(Of PopulateGridPomocneEvidencijeCompletedEventArgs)
        
        Public Event PRI_RasporedZavisnihTroskovaCompleted As EventHandler(Of PRI_RasporedZavisnihTroskovaCompletedEventArgs)
        
        ''' <summary>
        ''' A fault returned by the service arrives in Error as an exception of the FaultException
        ''' family. The service's message is on that exception, not in any result.
        ''' </summary>
        Public Event PRI_PrintIzvjestajeCompleted As EventHandler(Of PRI_PrintIzvjestajeCompletedEventArgs)
        
        Public Event Servisi_ExportDeklaracijaCompleted As EventHandler(Of Servisi_ExportDeklaracijaCompletedEventArgs)
        
        Public Event Servisi_ExportDeklaracijaCSVCompleted As EventHandler(Of Servisi_ExportDeklaracijaCSVCompletedEventArgs)
        
        Public Event ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompleted As EventHandler(Of ArtikalInfo_ProdajaNabavkaMjeseci_SelreniaCompletedEventArgs)
        
        ''' <summary>
        ''' ArtikalInfoCompleted fires only for ArtikalInfo calls. The six other operations whose
        ''' names begin with ArtikalInfo each raise their own event.
        ''' </summary>
        Public Event ArtikalInfoCompleted As EventHandler(Of ArtikalInfoCompletedEventArgs)
        
        Public Event ArtikalInfo_DatumiCompleted As EventHandler(Of ArtikalInfo_DatumiCompletedEventArgs)
        
        Public Event ArtikalInfoPoDokumentuCompleted As EventHandler(Of ArtikalInfoPoDokumentuCompletedEventArgs)
        
        Public Event ArtikalInfoEMICompleted As EventHandler(Of ArtikalInfoEMICompletedEventArgs)
        
        Public Event ArtikalInfoNabavkaCompleted As EventHandler(Of ArtikalInfoNabavkaCompletedEventArgs)
        
        Public Event PopulateGridNaloga_RobnoVNCompleted As EventHandler(Of PopulateGridNaloga_RobnoVNCompletedEventArgs)
        
        Public Event PopulateGridNaloga_NaloziCompleted As EventHandler(Of PopulateGridNaloga_NaloziCompletedEventArgs)
        
        Public Event ProdajaArtiklaInfoCompleted As EventHandler(Of ProdajaArtiklaInfoCompletedEventArgs)
        
        ''' <summary>
        ''' A Completed handler may start a new call on the same client. That call's completion
        ''' comes later through its own event, never inside the handler that started it.
        ''' </summary>
        Public Event PovratNaloga_GridCompleted As EventHandler(Of PovratNaloga_GridCompletedEventArgs)
        
        Public Event PovratNaloga_PovratCompleted As EventHandler(Of PovratNaloga_PovratCompletedEventArgs)
        
        Public Event RM_Lista_PartneraCompleted As EventHandler(Of RM_Lista_PartneraCompletedEventArgs)
        
        Public Event RM_Lista_PrimalacaCompleted As EventHandler(Of RM_Lista_PrimalacaCompletedEventArgs)
        
        Public Event PopulateGridRNServisaZaServiseCompleted As EventHandler(Of PopulateGridRNServisaZaServiseCompletedEventArgs)
        
        Public Event PopulateGridRNZaServiseCompleted As EventHandler(Of PopulateGridRNZaServiseCompletedEventArgs)
        
        Public Event PopulateGridRNZaVozilaCompleted As EventHandler(Of PopulateGridRNZaVozilaCompletedEventArgs)
        
        ''' <summary>
        ''' Every args type here derives from AsyncCompletedEventArgs, whose Protected
        ''' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when Error
        ''' is set. Otherwise it throws an InvalidOperationException when Cancelled is true. Only
        ''' code inside a derived args type can call it.
        ''' </summary>
        Public Event Prijenosnice_DonosNedostajucihKolicinaCompleted As EventHandler(Of Prijenosnice_DonosNedostajucihKolicinaCompletedEventArgs)
        
        Public Event Prijenosnice_PraznjenjePolaznogSkladistaCompleted As EventHandler(Of Prijenosnice_PraznjenjePolaznogSkladistaCompletedEventArgs)
        
        Public Event Prijenosnice_PravljenjeOdKalkulacijeCompleted As EventHandler(Of Prijenosnice_PravljenjeOdKalkulacijeCompletedEventArgs)
        
        Public Event Prijenosnice_PravljenjeOdInventureCompleted As EventHandler(Of Prijenosnice_PravljenjeOdInventureCompletedEventArgs)
        
        Public Event Prijenosnice_PopulateKalkulacijeZaSerivsCompleted As EventHandler(Of Prijenosnice_PopulateKalkulacijeZaSerivsCompletedEventArgs)
        
        Public Event PomocniDokumenti_PopulateZaCjenovnikServisCompleted As EventHandler(Of PomocniDokumenti_PopulateZaCjenovnikServisCompletedEventArgs)
        
        Public Event Prijenosnice_PopulateInventureZaServisCompleted As EventHandler(Of Prijenosnice_PopulateInventureZaServisCompletedEventArgs)
        
        Public Event Prijenosnice_PravljenjeOdRadnihNalogaCompleted As EventHandler(Of Prijenosnice_PravljenjeOdRadnihNalogaCompletedEventArgs)
        
        ''' <summary>
        ''' Several POS_* operations can be in flight on one client at once, and each operation has
        ''' only one event. Concurrent calls of the same operation raise the same event. Among the
        ''' AsyncCompletedEventArgs members, only UserState can tell them apart, so pass a distinct
        ''' state per call if the order of completions matters.
        ''' </summary>
        Public Event POS_LoadKasuCompleted As EventHandler(Of POS_LoadKasuCompletedEventArgs)
        
        Public Event POS_SnimiKasuCompleted As EventHandler(Of POS_SnimiKasuCompletedEventArgs)
        
        Public Event POS_ReklamiraniPrekoBFCompleted As EventHandler(Of POS_ReklamiraniPrekoBFCompletedEventArgs)
        
        Public Event POS_LoadStolovaCompleted As EventHandler(Of POS_LoadStolovaCompletedEventArgs)
        
        ''' <summary>
        ''' Has a dedicated args type. The next event, for marking orders closed, does not, so a
        ''' handler cannot read a result from it.
        ''' </summary>
        Public Event POS_GridNarudzbiZaStoCompleted As EventHandler(Of POS_GridNarudzbiZaStoCompletedEventArgs)
        
        ''' <summary>
        ''' POS_OznaciNaruzbeKaoZatvoreneCompleted carries plain AsyncCompletedEventArgs, unlike
        ''' POS_GridNarudzbiZaStoCompleted above it. The args report only whether the call failed or
        ''' was cancelled. The state of the orders after the change is not in them.
        ''' </summary>
        Public Event POS_OznaciNaruzbeKaoZatvoreneCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Attaching with a lambda creates a new delegate each time. RemoveHandler with an
        ''' identical-looking lambda therefore does not detach it. Keep the delegate in a variable
        ''' if it has to be removed later.
        ''' </summary>
        Public Event POS_SmjeneNaKasiCompleted As EventHandler(Of POS_SmjeneNaKasiCompletedEventArgs)
        
        Public Event POS_PrometSmjene_DOSCompleted As EventHandler(Of POS_PrometSmjene_DOSCompletedEventArgs)
        
        Public Event POS_PrometSmjeneCompleted As EventHandler(Of POS_PrometSmjeneCompletedEventArgs)
        
        Public Event POS_PregledSmjeneTouchCompleted As EventHandler(Of POS_PregledSmjeneTouchCompletedEventArgs)
        
        ''' <summary>
        ''' POS_KrajSmjeneCompleted has no result type, so Error is the only sign that ending the
        ''' shift failed. A handler that skips the Error check treats a failed call the same as a
        ''' successful one.
        ''' </summary>
        Public Event POS_KrajSmjeneCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event POS_SnimiGrupaPrintCompleted As EventHandler(Of POS_SnimiGrupaPrintCompletedEventArgs)
        
        ''' <summary>
        ''' One args object is created per completion and passed to every handler attached at that
        ''' moment. A handler that changes a mutable object reached through it changes what later
        ''' handlers see.
        ''' </summary>
        Public Event POS_PrenosStolovaCompleted As EventHandler(Of POS_PrenosStolovaCompletedEventArgs)
        
        Public Event MenadzerIsporuka_OsvjeziIsporukeCompleted As EventHandler(Of MenadzerIsporuka_OsvjeziIsporukeCompletedEventArgs)
        
        Public Event MenadzerIsporuka_OsvjeziIsporukeReversaCompleted As EventHandler(Of MenadzerIsporuka_OsvjeziIsporukeReversaCompletedEventArgs)
        
        ''' <summary>
        ''' Tenderi_PopulateGridZag, Tenderi_LoadZag and their Sta counterparts each raise a
        ''' distinct event. A grid refresh and a detail load started together need two handlers and
        ''' complete in either order.
        ''' </summary>
        Public Event Tenderi_PopulateGridZagCompleted As EventHandler(Of Tenderi_PopulateGridZagCompletedEventArgs)
        
        Public Event Tenderi_PopulateGridStaCompleted As EventHandler(Of Tenderi_PopulateGridStaCompletedEventArgs)
        
        Public Event TenderiOdobrenja_PopulateGridStaCompleted As EventHandler(Of TenderiOdobrenja_PopulateGridStaCompletedEventArgs)
        
        Public Event Tenderi_LoadZagCompleted As EventHandler(Of Tenderi_LoadZagCompletedEventArgs)
        
        Public Event Tenderi_LoadStaCompleted As EventHandler(Of Tenderi_LoadStaCompletedEventArgs)
        
        Public Event Tenderi_SnimiZagCompleted As EventHandler(Of Tenderi_SnimiZagCompletedEventArgs)
        
        Public Event Tenderi_SnimiStaCompleted As EventHandler(Of Tenderi_SnimiStaCompletedEventArgs)
        
        Public Event Tenderi_DeleteZagCompleted As EventHandler(Of Tenderi_DeleteZagCompletedEventArgs)
        
        ''' <summary>
        ''' Tenderi_DeleteStaCompleted has its own args type, whereas DeleteStaNormCompleted does
        ''' not. Shared handling of the two delete flows cannot assume the same args shape.
        ''' </summary>
        Public Event Tenderi_DeleteStaCompleted As EventHandler(Of Tenderi_DeleteStaCompletedEventArgs)
        
        ''' <summary>
        ''' A slow handler, such as one that builds a large report on the UI thread, holds that
        ''' thread for its whole run. Every other completion posted to the same thread waits behind
        ''' it.
        ''' </summary>
        Public Event Report_PrometArtikalaCompleted As EventHandler(Of Report_PrometArtikalaCompletedEventArgs)
        
        Public Event Report_ProizvedeniArtikliCompleted As EventHandler(Of Report_ProizvedeniArtikliCompletedEventArgs)
        
        ''' <summary>
        ''' RobniDokumenti_UbacivanjeTKMCompleted exposes only Error, Cancelled and UserState. Any
        ''' state the handler needs in order to continue, such as which document was affected, has
        ''' to travel in UserState or be kept by the caller.
        ''' </summary>
        Public Event RobniDokumenti_UbacivanjeTKMCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Zaduge_Snimi, Zaduge_SpojiDokumente and Zaduge_SpajanjeDvijeKalkulacije each complete
        ''' through their own event. A save followed by a merge needs the save's handler to start
        ''' the merge; attaching both handlers up front does not order the calls.
        ''' </summary>
        Public Event Zaduge_SnimiCompleted As EventHandler(Of Zaduge_SnimiCompletedEventArgs)
        
        Public Event Zaduge_SpojiDokumenteCompleted As EventHandler(Of Zaduge_SpojiDokumenteCompletedEventArgs)
        
        Public Event Fakture_PrometPoNacinuPlacanjaCompleted As EventHandler(Of Fakture_PrometPoNacinuPlacanjaCompletedEventArgs)
        
        Public Event PopulateGridRNServisiZagCompleted As EventHandler(Of PopulateGridRNServisiZagCompletedEventArgs)
        
        Public Event PopulateGridRNServisiStaCompleted As EventHandler(Of PopulateGridRNServisiStaCompletedEventArgs)
        
        ''' <summary>
        ''' PrintLabeleCompleted and PrintLabele_CjenovnikCompleted are attached separately. A
        ''' method attached only here is not called when the Cjenovnik variant finishes.
        ''' </summary>
        Public Event PrintLabeleCompleted As EventHandler(Of PrintLabeleCompletedEventArgs)
        
        Public Event UprosjecenjeNC_PopulateNaloziCompleted As EventHandler(Of UprosjecenjeNC_PopulateNaloziCompletedEventArgs)
        
        Public Event UprosjecenjeNC_PopulateNalozi_TopCompleted As EventHandler(Of UprosjecenjeNC_PopulateNalozi_TopCompletedEventArgs)
        
        Public Event UprosjecenjeNC_PopulateGridCompleted As EventHandler(Of UprosjecenjeNC_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' UprosjecenjeNC_Uprosjeci and the UprosjecenjeNC_Populate* calls complete independently.
        ''' If a grid is refreshed from a handler while another call of the same group is still
        ''' running, the grid can show a state from before or after the other call, depending on
        ''' which completion arrives first.
        ''' </summary>
        Public Event UprosjecenjeNC_UprosjeciCompleted As EventHandler(Of UprosjecenjeNC_UprosjeciCompletedEventArgs)
        
        ''' <summary>
        ''' Disposing a form does not detach its handlers from a client that outlives it. A
        ''' completion arriving afterwards still calls the handler, which then reaches controls that
        ''' are already disposed unless it checks first.
        ''' </summary>
        Public Event FaktureNP_PopulateNaloziCompleted As EventHandler(Of FaktureNP_PopulateNaloziCompletedEventArgs)
        
        Public Event FaktureNP_PopulateGridCompleted As EventHandler(Of FaktureNP_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' FaktureNP_KnjiziCompleted has its own args type. As with every event here, a failure
        ''' shows up in Error, so check it before treating the posting as done.
        ''' </summary>
        Public Event FaktureNP_KnjiziCompleted As EventHandler(Of FaktureNP_KnjiziCompletedEventArgs)
        
        Public Event FaktureNP_PopulateUplateCompleted As EventHandler(Of FaktureNP_PopulateUplateCompletedEventArgs)
        
        ''' <summary>
        ''' UserState is the same object reference the caller passed when starting the call. If a
        ''' mutable state object changes after the start, the handler sees the changed values.
        ''' </summary>
        Public Event FaktureNP_SnimiNPCompleted As EventHandler(Of FaktureNP_SnimiNPCompletedEventArgs)
        
        Public Event PrintLabele_CjenovnikCompleted As EventHandler(Of PrintLabele_CjenovnikCompletedEventArgs)
        
        ''' <summary>
        ''' Fakture_IzmjenaPrimaocaCompleted uses the base args type, so nothing about the changed
        ''' invoice comes back through this event. Check Error before treating the change as
        ''' applied.
        ''' </summary>
        Public Event Fakture_IzmjenaPrimaocaCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' PovratNaloga_SamoRMCompleted is a separate event from PovratNaloga_PovratCompleted
        ''' above. A handler attached to one is not called for the other.
        ''' </summary>
        Public Event PovratNaloga_SamoRMCompleted As EventHandler(Of PovratNaloga_SamoRMCompletedEventArgs)
        
        Public Event RM_Detalji_KnjizenjaCompleted As EventHandler(Of RM_Detalji_KnjizenjaCompletedEventArgs)
        
        Public Event Faktura_iz_KalkulacijeCompleted As EventHandler(Of Faktura_iz_KalkulacijeCompletedEventArgs)
        
        Public Event Zaduge_SpajanjeDvijeKalkulacijeCompleted As EventHandler(Of Zaduge_SpajanjeDvijeKalkulacijeCompletedEventArgs)
        
        ''' <summary>
        ''' RobniDokumenti_UbacivanjeOznakaCompleted and
        ''' RobniDokumenti_UbacivanjeOznakaPrijenosniceCompleted below both use plain
        ''' AsyncCompletedEventArgs. A handler written for one can be attached to the other without
        ''' a type mismatch, so the compiler will not catch a handler attached to the wrong one.
        ''' </summary>
        Public Event RobniDokumenti_UbacivanjeOznakaCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Like every event here, it has no Custom AddHandler or RemoveHandler block. Attaching and
        ''' detaching go through the standard VB event accessors, and raising it calls each attached
        ''' handler on the thread that raises it.
        ''' </summary>
        Public Event RN_OdStavkiPrijenosnice_PopulateDGCompleted As EventHandler(Of RN_OdStavkiPrijenosnice_PopulateDGCompletedEventArgs)
        
    End Class
    
End Namespace
