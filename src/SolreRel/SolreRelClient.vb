' Declares the client for the ISolreRel service contract as a partial class derived from
' ClientBase(Of ISolreRel), so these declarations combine with every other Partial SolreRelClient
' in the same namespace, and the class as a whole must implement each interface member. For each
' operation it keeps three private fields of the kinds ClientBase.InvokeAsync takes: a begin step
' fed an Object array of inputs, an end step that returns an Object array of outputs, and a
' completion callback. With InvokeAsync a call runs through the begin step, the service, the end
' step and then the completion callback. The public Completed events are how handlers receive
' outcomes, and every field and event belongs to one instance.
Option Strict On
Option Explicit On


Namespace SolreRel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' A BeginOperationDelegate receives the inputs as one Object array, the AsyncCallback that
        ''' InvokeAsync supplies and a state object, and returns the IAsyncResult of the started
        ''' call. The begin step has to hand that callback on to the channel's begin method, because
        ''' the end step and the completion run only when it fires. Inputs are read by position: a
        ''' call started with New Object() {7, 3} gives 7 at index 0 and 3 at index 1, and swapping
        ''' them still compiles but sends the wrong values.
        ''' </summary>
        Private onBeginElektronski_EPP_XML_ObrJedDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' The end delegate returns an Object array, and InvokeAsync passes it unchanged to the
        ''' completion callback as the results of the call. The position of each value in that array
        ''' is an agreement between the end step and the callback, so both must change together.
        ''' Under Option Strict On every element has to be converted explicitly. A conversion to the
        ''' wrong type is not caught at compile time and fails only when the call completes.
        ''' </summary>
        Private onEndElektronski_EPP_XML_ObrJedDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The completion callback is posted to the SynchronizationContext captured when the call
        ''' started. A call started on the Windows Forms UI thread therefore raises its Completed
        ''' event on that UI thread, and handlers may touch controls directly. A call started on a
        ''' thread-pool thread or another thread without a context raises the event on a worker
        ''' thread, and controls must then be reached through Invoke. If the UI thread that started
        ''' a call blocks waiting for the result, the callback can never be posted, so the event
        ''' never fires and the form hangs.
        ''' </summary>
        Private onElektronski_EPP_XML_ObrJedCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Private and per instance, so assigning it on one SolreRelClient prepares no other
        ''' instance. As a reference-type field it is Nothing until assigned, and
        ''' ClientBase.InvokeAsync rejects a Nothing begin step with ArgumentNullException instead
        ''' of starting a call.
        ''' </summary>
        Private onBeginOsnoviceSifrarnik_PopulateGridDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' An EndOperationDelegate takes the IAsyncResult that the begin step returned and yields
        ''' the outputs. A fault, timeout or communication failure thrown here is caught by
        ''' InvokeAsync and passed on as Error with no results array, so nothing after it may index
        ''' the results before Error has been checked.
        ''' </summary>
        Private onEndOsnoviceSifrarnik_PopulateGridDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A SendOrPostCallback takes a single Object. Under InvokeAsync that Object is an
        ''' InvokeAsyncCompletedEventArgs holding Results, Error, Cancelled and UserState, and it
        ''' must be cast explicitly before any of those members can be read.
        ''' </summary>
        Private onOsnoviceSifrarnik_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One field serves every call of this operation on the instance, so the delegate must
        ''' carry nothing tied to a single call. Anything that differs between calls travels in the
        ''' inputs array or in userState.
        ''' </summary>
        Private onBeginOsnoviceDodaciSifrarnik_PopulateLookupDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' The end step runs on whichever thread finishes the IAsyncResult, usually an I/O thread
        ''' rather than the caller's, so it must not touch controls. Only the completion callback is
        ''' brought back to the captured context.
        ''' </summary>
        Private onEndOsnoviceDodaciSifrarnik_PopulateLookupDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The callback runs once per call. When the call was started on the UI thread, every
        ''' moment the callback spends, including the handlers it raises, is time in which the form
        ''' cannot repaint or respond to input.
        ''' </summary>
        Private onOsnoviceDodaciSifrarnik_PopulateLookupCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Inputs arrive boxed as Object. A Nothing element arrives as Nothing, and a boxed value
        ''' must be unboxed as its exact type: DirectCast(inValues(0), Integer) works on a boxed
        ''' Integer, while DirectCast of the same element to Long throws InvalidCastException, where
        ''' CType would convert it.
        ''' </summary>
        Private onBeginOsnoviceSifrarnik_SnimiDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' The end step reads the reply through the channel's matching end method, called once for
        ''' the IAsyncResult it receives. That call is where the reply is read and where a service
        ''' fault is thrown.
        ''' </summary>
        Private onEndOsnoviceSifrarnik_SnimiDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' If the client is closed or aborted while this call is outstanding, the end step fails,
        ''' and that failure reaches this callback as Error like any other.
        ''' </summary>
        Private onOsnoviceSifrarnik_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Starting a call only queues it. Whether the service carried out the operation is known
        ''' only when the completion runs, so code placed right after the start must not act as if
        ''' it had succeeded.
        ''' </summary>
        Private onBeginOsnoviceSifrarnik_BrisiDelegate As BeginOperationDelegate
        
        Private onEndOsnoviceSifrarnik_BrisiDelegate As EndOperationDelegate
        
        Private onOsnoviceSifrarnik_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A call that gets no reply within the binding's SendTimeout fails with TimeoutException.
        ''' That outcome comes back through the end step as Error, and the service may still have
        ''' finished the work after the client stopped waiting.
        ''' </summary>
        Private onBeginDodaciSifrarnik_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndDodaciSifrarnik_PopulateGridDelegate As EndOperationDelegate
        
        Private onDodaciSifrarnik_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Two calls started one after another on this instance are not guaranteed to complete in
        ''' that order. When one call must see the effect of another, start the second from the
        ''' first call's completion handler.
        ''' </summary>
        Private onBeginDodaciSifrarnik_SnimiDelegate As BeginOperationDelegate
        
        Private onEndDodaciSifrarnik_SnimiDelegate As EndOperationDelegate
        
        Private onDodaciSifrarnik_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Operations keep separate trios of fields, so replacing the delegates for this operation
        ''' leaves every other operation untouched.
        ''' </summary>
        Private onBeginDodaciSifrarnik_BrisiDelegate As BeginOperationDelegate
        
        Private onEndDodaciSifrarnik_BrisiDelegate As EndOperationDelegate
        
        Private onDodaciSifrarnik_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The casing of Sifrarnik in these three field names is part of the identifier as written.
        ''' VB treats it as the same name in any casing, so a second field here that differed only
        ''' in case would not compile.
        ''' </summary>
        Private onBeginKreditiSIfrarnik_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndKreditiSIfrarnik_PopulateGridDelegate As EndOperationDelegate
        
        Private onKreditiSIfrarnik_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A request or reply larger than the receiving side's MaxReceivedMessageSize is rejected,
        ''' and the whole call then fails, with no partial result reaching the completion.
        ''' </summary>
        Private onBeginKreditiSifrarnik_ImportExcel_NoviDelegate As BeginOperationDelegate
        
        Private onEndKreditiSifrarnik_ImportExcel_NoviDelegate As EndOperationDelegate
        
        Private onKreditiSifrarnik_ImportExcel_NoviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKreditiSifrarnik_SnimiDelegate As BeginOperationDelegate
        
        Private onEndKreditiSifrarnik_SnimiDelegate As EndOperationDelegate
        
        Private onKreditiSifrarnik_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKreditiSifrarnik_BrisiDelegate As BeginOperationDelegate
        
        Private onEndKreditiSifrarnik_BrisiDelegate As EndOperationDelegate
        
        Private onKreditiSifrarnik_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PopulateGridZag and PopulateGridSta have separate fields and separate completions, and
        ''' nothing here links them. A form that fills one grid from each must cope with either
        ''' reply arriving first, or with one failing while the other succeeds.
        ''' </summary>
        Private onBeginPopulateGridZagDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridZagDelegate As EndOperationDelegate
        
        Private onPopulateGridZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridStaDelegate As EndOperationDelegate
        
        Private onPopulateGridStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' If the channel has already faulted, starting the call fails. InvokeAsync reports that
        ''' failure through the completion as Error rather than throwing it where the call was
        ''' started.
        ''' </summary>
        Private onBeginPopulateGridRadnikaZaVracanjeDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridRadnikaZaVracanjeDelegate As EndOperationDelegate
        
        Private onPopulateGridRadnikaZaVracanjeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When LoadZag and LoadSta are started together, each completion arrives on its own. A
        ''' screen that needs both must record which ones have arrived, for example with a counter
        ''' set to 2 that each completion lowers by one, acting when it reaches 0.
        ''' </summary>
        Private onBeginLoadZagDelegate As BeginOperationDelegate
        
        Private onEndLoadZagDelegate As EndOperationDelegate
        
        Private onLoadZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLoadStaDelegate As BeginOperationDelegate
        
        Private onEndLoadStaDelegate As EndOperationDelegate
        
        Private onLoadStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A faulted channel cannot be reused. Once the client's State is Faulted, every later call
        ''' on this instance fails, and the way back is Abort followed by a new SolreRelClient.
        ''' </summary>
        Private onBeginSnimiObracunDelegate As BeginOperationDelegate
        
        Private onEndSnimiObracunDelegate As EndOperationDelegate
        
        Private onSnimiObracunCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTekstilniPreracunDelegate As BeginOperationDelegate
        
        Private onEndTekstilniPreracunDelegate As EndOperationDelegate
        
        Private onTekstilniPreracunCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Close, and Dispose through it, throws CommunicationObjectFaultedException when the
        ''' channel has faulted. Abort does not throw in that state, so shutdown code that may meet
        ''' a faulted client needs Abort as its fallback.
        ''' </summary>
        Private onBeginBrisiObracunDelegate As BeginOperationDelegate
        
        Private onEndBrisiObracunDelegate As EndOperationDelegate
        
        Private onBrisiObracunCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' When a later call depends on the answer of DaLiPostojiObracun, start it from this
        ''' operation's completion, because no answer exists yet when the begin step returns.
        ''' </summary>
        Private onBeginDaLiPostojiObracunDelegate As BeginOperationDelegate
        
        Private onEndDaLiPostojiObracunDelegate As EndOperationDelegate
        
        Private onDaLiPostojiObracunCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SnimiStavku and BrisiStavku are independent calls. If both are started for the same item
        ''' in quick succession, the service may receive them in either order unless the second is
        ''' started from the first one's completion.
        ''' </summary>
        Private onBeginSnimiStavkuDelegate As BeginOperationDelegate
        
        Private onEndSnimiStavkuDelegate As EndOperationDelegate
        
        Private onSnimiStavkuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisiStavkuDelegate As BeginOperationDelegate
        
        Private onEndBrisiStavkuDelegate As EndOperationDelegate
        
        Private onBrisiStavkuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDodajRadnikeObracunuDelegate As BeginOperationDelegate
        
        Private onEndDodajRadnikeObracunuDelegate As EndOperationDelegate
        
        Private onDodajRadnikeObracunuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDodajNaknaduSvimRadnicimaDelegate As BeginOperationDelegate
        
        Private onEndDodajNaknaduSvimRadnicimaDelegate As EndOperationDelegate
        
        Private onDodajNaknaduSvimRadnicimaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' KnjiziPlatu and the three KnjiziPlatu_ variants below are separate operations with
        ''' separate fields and events. A handler attached to one of their events never sees
        ''' another's outcome.
        ''' </summary>
        Private onBeginKnjiziPlatuDelegate As BeginOperationDelegate
        
        Private onEndKnjiziPlatuDelegate As EndOperationDelegate
        
        Private onKnjiziPlatuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKnjiziPlatu_Sa_RasporedomDelegate As BeginOperationDelegate
        
        Private onEndKnjiziPlatu_Sa_RasporedomDelegate As EndOperationDelegate
        
        Private onKnjiziPlatu_Sa_RasporedomCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate As BeginOperationDelegate
        
        Private onEndKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeDelegate As EndOperationDelegate
        
        Private onKnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate As BeginOperationDelegate
        
        Private onEndKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniDelegate As EndOperationDelegate
        
        Private onKnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAzurirajDatumIsplateDelegate As BeginOperationDelegate
        
        Private onEndAzurirajDatumIsplateDelegate As EndOperationDelegate
        
        Private onAzurirajDatumIsplateCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each _Izvjestaj operation below has its own trio of fields. A form that starts two of
        ''' them gets two independent completions, each raised on its own event.
        ''' </summary>
        Private onBeginSpecifikacijaFBiH_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndSpecifikacijaFBiH_IzvjestajDelegate As EndOperationDelegate
        
        Private onSpecifikacijaFBiH_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MIP1023_Izvjestaj and MIP1023_Izvjestaj_RS further down keep separate fields and events,
        ''' so a handler on one is not called for the other.
        ''' </summary>
        Private onBeginMIP1023_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndMIP1023_IzvjestajDelegate As EndOperationDelegate
        
        Private onMIP1023_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPojedinacnaKesa_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndPojedinacnaKesa_IzvjestajDelegate As EndOperationDelegate
        
        Private onPojedinacnaKesa_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPojedinacnaKesaRadnik_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndPojedinacnaKesaRadnik_IzvjestajDelegate As EndOperationDelegate
        
        Private onPojedinacnaKesaRadnik_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSpecifikacijaVlasnik_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndSpecifikacijaVlasnik_IzvjestajDelegate As EndOperationDelegate
        
        Private onSpecifikacijaVlasnik_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A delegate stored in this field keeps its target object alive for as long as the client
        ''' lives. A begin step written as a lambda that captures a form keeps that form reachable
        ''' too, even after the form has closed.
        ''' </summary>
        Private onBeginZbirnaKesa_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndZbirnaKesa_IzvjestajDelegate As EndOperationDelegate
        
        Private onZbirnaKesa_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDoprinosiNalozi_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndDoprinosiNalozi_IzvjestajDelegate As EndOperationDelegate
        
        Private onDoprinosiNalozi_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because the begin step receives its inputs as Object, Option Strict On does not check
        ''' them against the operation's parameter types at the call site. A wrong type surfaces
        ''' only when the begin step casts it, and then as Error on completion.
        ''' </summary>
        Private onBeginMjestoIsplate_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndMjestoIsplate_IzvjestajDelegate As EndOperationDelegate
        
        Private onMjestoIsplate_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginObustave_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndObustave_IzvjestajDelegate As EndOperationDelegate
        
        Private onObustave_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDodaci_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndDodaci_IzvjestajDelegate As EndOperationDelegate
        
        Private onDodaci_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStatistika_KadrovskaDelegate As BeginOperationDelegate
        
        Private onEndStatistika_KadrovskaDelegate As EndOperationDelegate
        
        Private onStatistika_KadrovskaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSYNOLIA1022_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndSYNOLIA1022_IzvjestajDelegate As EndOperationDelegate
        
        Private onSYNOLIA1022_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginOLP1021_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndOLP1021_IzvjestajDelegate As EndOperationDelegate
        
        Private onOLP1021_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The state object that the begin step receives is the context InvokeAsync builds, not the
        ''' caller's userState. The begin step must pass it on unchanged, because the completion
        ''' finds its callback and captured context through it.
        ''' </summary>
        Private onBeginGodisnjiRekapitulacija_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndGodisnjiRekapitulacija_IzvjestajDelegate As EndOperationDelegate
        
        Private onGodisnjiRekapitulacija_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPMIP1024_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndPMIP1024_IzvjestajDelegate As EndOperationDelegate
        
        Private onPMIP1024_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSpecifikacijaRS_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndSpecifikacijaRS_IzvjestajDelegate As EndOperationDelegate
        
        Private onSpecifikacijaRS_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Elektronski_MIP1023 and Elektronski_MIP1023_RS further down are distinct operations with
        ''' distinct fields, so changing the begin step of one leaves the inputs of the other
        ''' unchanged.
        ''' </summary>
        Private onBeginElektronski_MIP1023Delegate As BeginOperationDelegate
        
        Private onEndElektronski_MIP1023Delegate As EndOperationDelegate
        
        Private onElektronski_MIP1023CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginElektronski_SYNOLIA1022Delegate As BeginOperationDelegate
        
        Private onEndElektronski_SYNOLIA1022Delegate As EndOperationDelegate
        
        Private onElektronski_SYNOLIA1022CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Elektronski_EPP, Elektronski_EPP2 and Elektronski_EPP_XML_ObrJed at the top are three
        ''' separate operations, each with its own fields. Their results reach handlers only through
        ''' their own completions.
        ''' </summary>
        Private onBeginElektronski_EPPDelegate As BeginOperationDelegate
        
        Private onEndElektronski_EPPDelegate As EndOperationDelegate
        
        Private onElektronski_EPPCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginElektronski_EPP2Delegate As BeginOperationDelegate
        
        Private onEndElektronski_EPP2Delegate As EndOperationDelegate
        
        Private onElektronski_EPP2CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The UgovoriOD_ operations from here down to UgovoriOD_ExportASD1032 each hold their own
        ''' begin step, end step and completion callback, like every other operation in this class.
        ''' </summary>
        Private onBeginUgovoriOD_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_PopulateGridDelegate As EndOperationDelegate
        
        Private onUgovoriOD_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_SnimiDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_SnimiDelegate As EndOperationDelegate
        
        Private onUgovoriOD_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Nothing in these fields keeps the same operation from being started twice before the
        ''' first call completes. Two quick clicks start two calls, the service sees both, and two
        ''' completions follow.
        ''' </summary>
        Private onBeginUgovoriOD_KopirajDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_KopirajDelegate As EndOperationDelegate
        
        Private onUgovoriOD_KopirajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_BrisiDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_BrisiDelegate As EndOperationDelegate
        
        Private onUgovoriOD_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_PrintObrazacaDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_PrintObrazacaDelegate As EndOperationDelegate
        
        Private onUgovoriOD_PrintObrazacaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_SpecifikacijaDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_SpecifikacijaDelegate As EndOperationDelegate
        
        Private onUgovoriOD_SpecifikacijaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_SpecifikacijaRS_DL2_IzvjestajDelegate As EndOperationDelegate
        
        Private onUgovoriOD_SpecifikacijaRS_DL2_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_SpecifikacijaRS_DL3_IzvjestajDelegate As EndOperationDelegate
        
        Private onUgovoriOD_SpecifikacijaRS_DL3_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_GodisnjiFBHDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_GodisnjiFBHDelegate As EndOperationDelegate
        
        Private onUgovoriOD_GodisnjiFBHCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_PopulateGridVirmanaDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_PopulateGridVirmanaDelegate As EndOperationDelegate
        
        Private onUgovoriOD_PopulateGridVirmanaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UgovoriOD_Knjizi, UgovoriOD_Knjizi_PelriTec and
        ''' UgovoriOD_Knjizi_PelriTec_Prenos_Placanje are independent operations. Starting two of
        ''' them side by side does not decide the order in which the service handles them.
        ''' </summary>
        Private onBeginUgovoriOD_KnjiziDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_KnjiziDelegate As EndOperationDelegate
        
        Private onUgovoriOD_KnjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_Knjizi_PelriTecDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_Knjizi_PelriTecDelegate As EndOperationDelegate
        
        Private onUgovoriOD_Knjizi_PelriTecCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeDelegate As EndOperationDelegate
        
        Private onUgovoriOD_Knjizi_PelriTec_Prenos_PlacanjeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_ExportAUG1031Delegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_ExportAUG1031Delegate As EndOperationDelegate
        
        Private onUgovoriOD_ExportAUG1031CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_ExportASD1032Delegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_ExportASD1032Delegate As EndOperationDelegate
        
        Private onUgovoriOD_ExportASD1032CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStatistika_OsnoviceDelegate As BeginOperationDelegate
        
        Private onEndStatistika_OsnoviceDelegate As EndOperationDelegate
        
        Private onStatistika_OsnoviceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStatistika_DodaciDelegate As BeginOperationDelegate
        
        Private onEndStatistika_DodaciDelegate As EndOperationDelegate
        
        Private onStatistika_DodaciCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStatistika_ObustaveDelegate As BeginOperationDelegate
        
        Private onEndStatistika_ObustaveDelegate As EndOperationDelegate
        
        Private onStatistika_ObustaveCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ImportXML and ImportXML_Tring further down are separate operations with separate fields
        ''' and completions.
        ''' </summary>
        Private onBeginImportXMLDelegate As BeginOperationDelegate
        
        Private onEndImportXMLDelegate As EndOperationDelegate
        
        Private onImportXMLCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Several calls can be outstanding on one client at once. Each keeps its own IAsyncResult
        ''' and captured context, so completions of different operations do not overwrite one
        ''' another.
        ''' </summary>
        Private onBeginPlace_ExportSAPDelegate As BeginOperationDelegate
        
        Private onEndPlace_ExportSAPDelegate As EndOperationDelegate
        
        Private onPlace_ExportSAPCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPlace_Export_Core_VirmaniDelegate As BeginOperationDelegate
        
        Private onEndPlace_Export_Core_VirmaniDelegate As EndOperationDelegate
        
        Private onPlace_Export_Core_VirmaniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPlace_Export_Core_FinDelegate As BeginOperationDelegate
        
        Private onEndPlace_Export_Core_FinDelegate As EndOperationDelegate
        
        Private onPlace_Export_Core_FinCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPlace_ListaPoslanihNeposlanihEmailoviaDelegate As BeginOperationDelegate
        
        Private onEndPlace_ListaPoslanihNeposlanihEmailoviaDelegate As EndOperationDelegate
        
        Private onPlace_ListaPoslanihNeposlanihEmailoviaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Evidencija_ operations from here on, including Evidencija_PopulatePeriod_Za_Obracun
        ''' and the Evidencija_Plate_ pair, have one trio each. Similar names do not share fields.
        ''' </summary>
        Private onBeginEvidencija_PopulatePeriodDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_PopulatePeriodDelegate As EndOperationDelegate
        
        Private onEvidencija_PopulatePeriodCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_PopulateOdjelDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_PopulateOdjelDelegate As EndOperationDelegate
        
        Private onEvidencija_PopulateOdjelCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_PopulateZaposleniDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_PopulateZaposleniDelegate As EndOperationDelegate
        
        Private onEvidencija_PopulateZaposleniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_PopulateGridDelegate As EndOperationDelegate
        
        Private onEvidencija_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Evidencija_Brisi and Evidencija_BrisiSVE further down report through events with no
        ''' result, so anything an end step returned for them has no way to reach a handler.
        ''' </summary>
        Private onBeginEvidencija_BrisiDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_BrisiDelegate As EndOperationDelegate
        
        Private onEvidencija_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_DopuniSateDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_DopuniSateDelegate As EndOperationDelegate
        
        Private onEvidencija_DopuniSateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_LoadDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_LoadDelegate As EndOperationDelegate
        
        Private onEvidencija_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_SnimiDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_SnimiDelegate As EndOperationDelegate
        
        Private onEvidencija_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_VerificirajDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_VerificirajDelegate As EndOperationDelegate
        
        Private onEvidencija_VerificirajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_PopulatePeriod_Za_ObracunDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_PopulatePeriod_Za_ObracunDelegate As EndOperationDelegate
        
        Private onEvidencija_PopulatePeriod_Za_ObracunCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Evidencija_Plate_Kreiraj_ProvjeraPodataka and Evidencija_Plate_Kreiraj are separate
        ''' calls that can be in flight at the same time. When the second must wait for the first's
        ''' answer, it has to be started from the first's completion.
        ''' </summary>
        Private onBeginEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate As EndOperationDelegate
        
        Private onEvidencija_Plate_Kreiraj_ProvjeraPodatakaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_Plate_KreirajDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_Plate_KreirajDelegate As EndOperationDelegate
        
        Private onEvidencija_Plate_KreirajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRAD1_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndRAD1_IzvjestajDelegate As EndOperationDelegate
        
        Private onRAD1_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRAD1_2_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndRAD1_2_IzvjestajDelegate As EndOperationDelegate
        
        Private onRAD1_2_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRAD1G_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndRAD1G_IzvjestajDelegate As EndOperationDelegate
        
        Private onRAD1G_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here to VOL_FinNalog_PelriTec_Prijenos the Zag and Sta sides stay apart.
        ''' VOL_SnimiZag, VOL_SnimiSta, VOL_LoadZAG, VOL_LoadSTA, VOL_BrisiZAG and VOL_BrisiSTA each
        ''' have their own fields and their own event.
        ''' </summary>
        Private onBeginVOL_PopulateGridZagDelegate As BeginOperationDelegate
        
        Private onEndVOL_PopulateGridZagDelegate As EndOperationDelegate
        
        Private onVOL_PopulateGridZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_PopulateGridStaDelegate As BeginOperationDelegate
        
        Private onEndVOL_PopulateGridStaDelegate As EndOperationDelegate
        
        Private onVOL_PopulateGridStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' If VOL_SnimiSta needs what VOL_SnimiZag stored, start it from VOL_SnimiZag's completion.
        ''' When the two are started side by side, they may reach the service in either order.
        ''' </summary>
        Private onBeginVOL_SnimiZagDelegate As BeginOperationDelegate
        
        Private onEndVOL_SnimiZagDelegate As EndOperationDelegate
        
        Private onVOL_SnimiZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_SnimiStaDelegate As BeginOperationDelegate
        
        Private onEndVOL_SnimiStaDelegate As EndOperationDelegate
        
        Private onVOL_SnimiStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_LoadZAGDelegate As BeginOperationDelegate
        
        Private onEndVOL_LoadZAGDelegate As EndOperationDelegate
        
        Private onVOL_LoadZAGCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_LoadSTADelegate As BeginOperationDelegate
        
        Private onEndVOL_LoadSTADelegate As EndOperationDelegate
        
        Private onVOL_LoadSTACompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_BrisiZAGDelegate As BeginOperationDelegate
        
        Private onEndVOL_BrisiZAGDelegate As EndOperationDelegate
        
        Private onVOL_BrisiZAGCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_BrisiSTADelegate As BeginOperationDelegate
        
        Private onEndVOL_BrisiSTADelegate As EndOperationDelegate
        
        Private onVOL_BrisiSTACompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_GetPrijedlogKontaDelegate As BeginOperationDelegate
        
        Private onEndVOL_GetPrijedlogKontaDelegate As EndOperationDelegate
        
        Private onVOL_GetPrijedlogKontaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_FinNalogDelegate As BeginOperationDelegate
        
        Private onEndVOL_FinNalogDelegate As EndOperationDelegate
        
        Private onVOL_FinNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_FinNalog_PelriTecDelegate As BeginOperationDelegate
        
        Private onEndVOL_FinNalog_PelriTecDelegate As EndOperationDelegate
        
        Private onVOL_FinNalog_PelriTecCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginVOL_FinNalog_PelriTec_PrijenosDelegate As BeginOperationDelegate
        
        Private onEndVOL_FinNalog_PelriTec_PrijenosDelegate As EndOperationDelegate
        
        Private onVOL_FinNalog_PelriTec_PrijenosCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' One call of an operation here yields one completion. A caller that starts 3 calls must
        ''' expect 3 completions on the same event, told apart only by their userState.
        ''' </summary>
        Private onBeginBrisiMultiStavkeDelegate As BeginOperationDelegate
        
        Private onEndBrisiMultiStavkeDelegate As EndOperationDelegate
        
        Private onBrisiMultiStavkeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStatistika_UgovoriODDelegate As BeginOperationDelegate
        
        Private onEndStatistika_UgovoriODDelegate As EndOperationDelegate
        
        Private onStatistika_UgovoriODCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginObustaveGod_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndObustaveGod_IzvjestajDelegate As EndOperationDelegate
        
        Private onObustaveGod_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_DopuniSateDnevneDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_DopuniSateDnevneDelegate As EndOperationDelegate
        
        Private onEvidencija_DopuniSateDnevneCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' TimeSheet, TimeSheet_Rekap and TimeSheet_Novi further down each keep their own trio and
        ''' event. A handler for TimeSheetCompleted is not run when TimeSheet_Novi completes.
        ''' </summary>
        Private onBeginTimeSheetDelegate As BeginOperationDelegate
        
        Private onEndTimeSheetDelegate As EndOperationDelegate
        
        Private onTimeSheetCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTimeSheet_RekapDelegate As BeginOperationDelegate
        
        Private onEndTimeSheet_RekapDelegate As EndOperationDelegate
        
        Private onTimeSheet_RekapCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_BrisiSVEDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_BrisiSVEDelegate As EndOperationDelegate
        
        Private onEvidencija_BrisiSVECompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginEvidencija_PopulateCBORadniciDelegate As BeginOperationDelegate
        
        Private onEndEvidencija_PopulateCBORadniciDelegate As EndOperationDelegate
        
        Private onEvidencija_PopulateCBORadniciCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInvalidi_EP2Delegate As BeginOperationDelegate
        
        Private onEndInvalidi_EP2Delegate As EndOperationDelegate
        
        Private onInvalidi_EP2CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginInvalidi_EP3Delegate As BeginOperationDelegate
        
        Private onEndInvalidi_EP3Delegate As EndOperationDelegate
        
        Private onInvalidi_EP3CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUgovoriOD_GodisnjiFBH_NoviDelegate As BeginOperationDelegate
        
        Private onEndUgovoriOD_GodisnjiFBH_NoviDelegate As EndOperationDelegate
        
        Private onUgovoriOD_GodisnjiFBH_NoviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginOsvjeziRadniStazDelegate As BeginOperationDelegate
        
        Private onEndOsvjeziRadniStazDelegate As EndOperationDelegate
        
        Private onOsvjeziRadniStazCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDodajOsnovicuSvimRadnicimaDelegate As BeginOperationDelegate
        
        Private onEndDodajOsnovicuSvimRadnicimaDelegate As EndOperationDelegate
        
        Private onDodajOsnovicuSvimRadnicimaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserOdjeli and GetUserOdjeli_ELI are separate operations. Each has its own fields and
        ''' completion, so results of one never appear in the other's event.
        ''' </summary>
        Private onBeginGetUserOdjeliDelegate As BeginOperationDelegate
        
        Private onEndGetUserOdjeliDelegate As EndOperationDelegate
        
        Private onGetUserOdjeliCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetUserOdjeli_ELIDelegate As BeginOperationDelegate
        
        Private onEndGetUserOdjeli_ELIDelegate As EndOperationDelegate
        
        Private onGetUserOdjeli_ELICompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginMaticnaEvidencijaDelegate As BeginOperationDelegate
        
        Private onEndMaticnaEvidencijaDelegate As EndOperationDelegate
        
        Private onMaticnaEvidencijaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTimeSheet_NoviDelegate As BeginOperationDelegate
        
        Private onEndTimeSheet_NoviDelegate As EndOperationDelegate
        
        Private onTimeSheet_NoviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportXML_TringDelegate As BeginOperationDelegate
        
        Private onEndImportXML_TringDelegate As EndOperationDelegate
        
        Private onImportXML_TringCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPosto_PopulateGRIDDelegate As BeginOperationDelegate
        
        Private onEndPosto_PopulateGRIDDelegate As EndOperationDelegate
        
        Private onPosto_PopulateGRIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginElektronski_MIP1023_RSDelegate As BeginOperationDelegate
        
        Private onEndElektronski_MIP1023_RSDelegate As EndOperationDelegate
        
        Private onElektronski_MIP1023_RSCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginMIP1023_Izvjestaj_RSDelegate As BeginOperationDelegate
        
        Private onEndMIP1023_Izvjestaj_RSDelegate As EndOperationDelegate
        
        Private onMIP1023_Izvjestaj_RSCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPlate_ExportPripremaDelegate As BeginOperationDelegate
        
        Private onEndPlate_ExportPripremaDelegate As EndOperationDelegate
        
        Private onPlate_ExportPripremaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every field above, this one is not ReadOnly and can be reassigned at any time. A
        ''' call already started keeps the delegates it was given, and only calls started afterwards
        ''' use the new value.
        ''' </summary>
        Private onBeginPlate_getZadnjiDobitTuristickeSumeDelegate As BeginOperationDelegate
        
        Private onEndPlate_getZadnjiDobitTuristickeSumeDelegate As EndOperationDelegate
        
        Private onPlate_getZadnjiDobitTuristickeSumeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each event belongs to the client instance, not to one call. Every handler attached to an
        ''' operation's event runs for every completion of that operation on this instance,
        ''' including calls started elsewhere in the program. When more than one call of the same
        ''' operation can be outstanding, pass a distinct userState with each call and compare it in
        ''' the handler. Handlers that are added and never removed keep their subscribers reachable
        ''' for as long as the client lives, and they run again on every later call. A service fault
        ''' does not surface where the call was started. It arrives in e.Error, so a handler must
        ''' check Error and Cancelled before it reads any result. An exception thrown inside a
        ''' handler is raised on the thread that runs the callback, usually the UI thread, not in
        ''' the code that started the call.
        ''' </summary>
        Public Event Elektronski_EPP_XML_ObrJedCompleted As System.EventHandler(Of Elektronski_EPP_XML_ObrJedCompletedEventArgs)
        
        ''' <summary>
        ''' RaiseEvent with no handler attached does nothing and throws nothing. A completion that
        ''' arrives while no handler is attached is therefore dropped, and its result is lost.
        ''' </summary>
        Public Event OsnoviceSifrarnik_PopulateGridCompleted As System.EventHandler(Of OsnoviceSifrarnik_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' Handlers run in the order they were attached. If one throws, the handlers attached after
        ''' it do not run for that completion.
        ''' </summary>
        Public Event OsnoviceDodaciSifrarnik_PopulateLookupCompleted As System.EventHandler(Of OsnoviceDodaciSifrarnik_PopulateLookupCompletedEventArgs)
        
        ''' <summary>
        ''' AddHandler does not check for duplicates. A handler added twice runs twice per
        ''' completion, and a single RemoveHandler takes away only one of the two, leaving it to run
        ''' once.
        ''' </summary>
        Public Event OsnoviceSifrarnik_SnimiCompleted As System.EventHandler(Of OsnoviceSifrarnik_SnimiCompletedEventArgs)
        
        ''' <summary>
        ''' When a WithEvents variable with Handles clauses is assigned a new client, VB moves the
        ''' handlers from the old instance to the new one. Calls still outstanding on the old
        ''' instance then complete with no handler attached.
        ''' </summary>
        Public Event OsnoviceSifrarnik_BrisiCompleted As System.EventHandler(Of OsnoviceSifrarnik_BrisiCompletedEventArgs)
        
        ''' <summary>
        ''' A handler still attached after its form is closed runs when the completion arrives.
        ''' Reading or setting members of disposed controls there can throw ObjectDisposedException.
        ''' </summary>
        Public Event DodaciSifrarnik_PopulateGridCompleted As System.EventHandler(Of DodaciSifrarnik_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' A handler must match EventHandler(Of T), taking sender As Object and e of this event's
        ''' args type. VB's relaxed delegates also accept a handler that declares no parameters, but
        ''' that handler then cannot read the outcome.
        ''' </summary>
        Public Event DodaciSifrarnik_SnimiCompleted As System.EventHandler(Of DodaciSifrarnik_SnimiCompletedEventArgs)
        
        ''' <summary>
        ''' Only code inside SolreRelClient can raise these events. Outside code can attach and
        ''' detach handlers but cannot fire a completion itself.
        ''' </summary>
        Public Event DodaciSifrarnik_BrisiCompleted As System.EventHandler(Of DodaciSifrarnik_BrisiCompletedEventArgs)
        
        ''' <summary>
        ''' VB identifiers ignore case, so VB code may spell this event with either casing of
        ''' Sifrarnik. Reflection and other .NET languages see the exact casing declared here, so
        ''' that spelling must be kept wherever the name is matched as a string.
        ''' </summary>
        Public Event KreditiSIfrarnik_PopulateGridCompleted As System.EventHandler(Of KreditiSIfrarnik_PopulateGridCompletedEventArgs)
        
        Public Event KreditiSifrarnik_ImportExcel_NoviCompleted As System.EventHandler(Of KreditiSifrarnik_ImportExcel_NoviCompletedEventArgs)
        
        Public Event KreditiSifrarnik_SnimiCompleted As System.EventHandler(Of KreditiSifrarnik_SnimiCompletedEventArgs)
        
        Public Event KreditiSifrarnik_BrisiCompleted As System.EventHandler(Of KreditiSifrarnik_BrisiCompletedEventArgs)
        
        ''' <summary>
        ''' A handler that starts another call of the same operation receives that call's completion
        ''' through this same event. It needs a condition that ends the chain, or each completion
        ''' starts one more call.
        ''' </summary>
        Public Event PopulateGridZagCompleted As System.EventHandler(Of PopulateGridZagCompletedEventArgs)
        
        Public Event PopulateGridStaCompleted As System.EventHandler(Of PopulateGridStaCompletedEventArgs)
        
        Public Event PopulateGridRadnikaZaVracanjeCompleted As System.EventHandler(Of PopulateGridRadnikaZaVracanjeCompletedEventArgs)
        
        ''' <summary>
        ''' A single method that handles both LoadZagCompleted and LoadStaCompleted through two
        ''' Handles entries must tell them apart by the type of e.
        ''' </summary>
        Public Event LoadZagCompleted As System.EventHandler(Of LoadZagCompletedEventArgs)
        
        Public Event LoadStaCompleted As System.EventHandler(Of LoadStaCompletedEventArgs)
        
        Public Event SnimiObracunCompleted As System.EventHandler(Of SnimiObracunCompletedEventArgs)
        
        Public Event TekstilniPreracunCompleted As System.EventHandler(Of TekstilniPreracunCompletedEventArgs)
        
        Public Event BrisiObracunCompleted As System.EventHandler(Of BrisiObracunCompletedEventArgs)
        
        Public Event DaLiPostojiObracunCompleted As System.EventHandler(Of DaLiPostojiObracunCompletedEventArgs)
        
        Public Event SnimiStavkuCompleted As System.EventHandler(Of SnimiStavkuCompletedEventArgs)
        
        Public Event BrisiStavkuCompleted As System.EventHandler(Of BrisiStavkuCompletedEventArgs)
        
        Public Event DodajRadnikeObracunuCompleted As System.EventHandler(Of DodajRadnikeObracunuCompletedEventArgs)
        
        Public Event DodajNaknaduSvimRadnicimaCompleted As System.EventHandler(Of DodajNaknaduSvimRadnicimaCompletedEventArgs)
        
        ''' <summary>
        ''' RemoveHandler takes effect for every raise after it, including completions of calls that
        ''' were outstanding when it ran. The outcome of those calls then goes unseen by the removed
        ''' handler.
        ''' </summary>
        Public Event KnjiziPlatuCompleted As System.EventHandler(Of KnjiziPlatuCompletedEventArgs)
        
        Public Event KnjiziPlatu_Sa_RasporedomCompleted As System.EventHandler(Of KnjiziPlatu_Sa_RasporedomCompletedEventArgs)
        
        Public Event KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompleted As System.EventHandler(Of KnjiziPlatu_PelriTec_Plata_Trosak_ObavezeCompletedEventArgs)
        
        Public Event KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompleted As System.EventHandler(Of KnjiziPlatu_PelriTec_Plata_Obaveze_PrelazniCompletedEventArgs)
        
        Public Event AzurirajDatumIsplateCompleted As System.EventHandler(Of AzurirajDatumIsplateCompletedEventArgs)
        
        Public Event SpecifikacijaFBiH_IzvjestajCompleted As System.EventHandler(Of SpecifikacijaFBiH_IzvjestajCompletedEventArgs)
        
        Public Event MIP1023_IzvjestajCompleted As System.EventHandler(Of MIP1023_IzvjestajCompletedEventArgs)
        
        Public Event PojedinacnaKesa_IzvjestajCompleted As System.EventHandler(Of PojedinacnaKesa_IzvjestajCompletedEventArgs)
        
        Public Event PojedinacnaKesaRadnik_IzvjestajCompleted As System.EventHandler(Of PojedinacnaKesaRadnik_IzvjestajCompletedEventArgs)
        
        Public Event SpecifikacijaVlasnik_IzvjestajCompleted As System.EventHandler(Of SpecifikacijaVlasnik_IzvjestajCompletedEventArgs)
        
        Public Event ZbirnaKesa_IzvjestajCompleted As System.EventHandler(Of ZbirnaKesa_IzvjestajCompletedEventArgs)
        
        Public Event DoprinosiNalozi_IzvjestajCompleted As System.EventHandler(Of DoprinosiNalozi_IzvjestajCompletedEventArgs)
        
        Public Event MjestoIsplate_IzvjestajCompleted As System.EventHandler(Of MjestoIsplate_IzvjestajCompletedEventArgs)
        
        Public Event Obustave_IzvjestajCompleted As System.EventHandler(Of Obustave_IzvjestajCompletedEventArgs)
        
        Public Event Dodaci_IzvjestajCompleted As System.EventHandler(Of Dodaci_IzvjestajCompletedEventArgs)
        
        Public Event Statistika_KadrovskaCompleted As System.EventHandler(Of Statistika_KadrovskaCompletedEventArgs)
        
        Public Event SYNOLIA1022_IzvjestajCompleted As System.EventHandler(Of SYNOLIA1022_IzvjestajCompletedEventArgs)
        
        Public Event OLP1021_IzvjestajCompleted As System.EventHandler(Of OLP1021_IzvjestajCompletedEventArgs)
        
        Public Event GodisnjiRekapitulacija_IzvjestajCompleted As System.EventHandler(Of GodisnjiRekapitulacija_IzvjestajCompletedEventArgs)
        
        Public Event PMIP1024_IzvjestajCompleted As System.EventHandler(Of PMIP1024_IzvjestajCompletedEventArgs)
        
        Public Event SpecifikacijaRS_IzvjestajCompleted As System.EventHandler(Of SpecifikacijaRS_IzvjestajCompletedEventArgs)
        
        ''' <summary>
        ''' Elektronski_MIP1023, Elektronski_SYNOLIA1022, Elektronski_EPP and Elektronski_EPP2 each
        ''' raise their own event. A screen that starts two of them handles two events, in whichever
        ''' order the replies come.
        ''' </summary>
        Public Event Elektronski_MIP1023Completed As System.EventHandler(Of Elektronski_MIP1023CompletedEventArgs)
        
        Public Event Elektronski_SYNOLIA1022Completed As System.EventHandler(Of Elektronski_SYNOLIA1022CompletedEventArgs)
        
        Public Event Elektronski_EPPCompleted As System.EventHandler(Of Elektronski_EPPCompletedEventArgs)
        
        Public Event Elektronski_EPP2Completed As System.EventHandler(Of Elektronski_EPP2CompletedEventArgs)
        
        Public Event Statistika_DodaciCompleted As System.EventHandler(Of Statistika_DodaciCompletedEventArgs)
        
        Public Event Statistika_ObustaveCompleted As System.EventHandler(Of Statistika_ObustaveCompletedEventArgs)
        
        ''' <summary>
        ''' A handler attached after a call has already completed is not called for that completion.
        ''' Handlers have to be in place before the call is started.
        ''' </summary>
        Public Event ImportXMLCompleted As System.EventHandler(Of ImportXMLCompletedEventArgs)
        
        Public Event Place_ExportSAPCompleted As System.EventHandler(Of Place_ExportSAPCompletedEventArgs)
        
        Public Event Place_Export_Core_VirmaniCompleted As System.EventHandler(Of Place_Export_Core_VirmaniCompletedEventArgs)
        
        Public Event Place_Export_Core_FinCompleted As System.EventHandler(Of Place_Export_Core_FinCompletedEventArgs)
        
        Public Event Place_ListaPoslanihNeposlanihEmailoviaCompleted As System.EventHandler(Of Place_ListaPoslanihNeposlanihEmailoviaCompletedEventArgs)
        
        Public Event Evidencija_PopulatePeriodCompleted As System.EventHandler(Of Evidencija_PopulatePeriodCompletedEventArgs)
        
        Public Event Evidencija_PopulateOdjelCompleted As System.EventHandler(Of Evidencija_PopulateOdjelCompletedEventArgs)
        
        Public Event Evidencija_PopulateZaposleniCompleted As System.EventHandler(Of Evidencija_PopulateZaposleniCompletedEventArgs)
        
        Public Event Evidencija_PopulateGridCompleted As System.EventHandler(Of Evidencija_PopulateGridCompletedEventArgs)
        
        ''' <summary>
        ''' This operation reports through plain AsyncCompletedEventArgs, which carries only Error,
        ''' Cancelled and UserState and has no Result. A handler can learn only whether the call
        ''' failed or was cancelled. RaiseExceptionIfNecessary throws when Cancelled is set, and
        ''' when Error is set it throws with Error wrapped in a TargetInvocationException, so code
        ''' that calls it must unwrap InnerException to reach the service fault.
        ''' </summary>
        Public Event Evidencija_BrisiCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event Evidencija_DopuniSateCompleted As System.EventHandler(Of Evidencija_DopuniSateCompletedEventArgs)
        
        Public Event Evidencija_LoadCompleted As System.EventHandler(Of Evidencija_LoadCompletedEventArgs)
        
        Public Event Evidencija_SnimiCompleted As System.EventHandler(Of Evidencija_SnimiCompletedEventArgs)
        
        Public Event Evidencija_VerificirajCompleted As System.EventHandler(Of Evidencija_VerificirajCompletedEventArgs)
        
        Public Event Evidencija_PopulatePeriod_Za_ObracunCompleted As System.EventHandler(Of Evidencija_PopulatePeriod_Za_ObracunCompletedEventArgs)
        
        Public Event Evidencija_Plate_Kreiraj_ProvjeraPodatakaCompleted As System.EventHandler(Of Evidencija_Plate_Kreiraj_ProvjeraPodatakaCompletedEventArgs)
        
        ''' <summary>
        ''' The same args object is passed to every handler attached here. A handler that changes
        ''' data reachable from e changes what the handlers after it see.
        ''' </summary>
        Public Event Evidencija_Plate_KreirajCompleted As System.EventHandler(Of Evidencija_Plate_KreirajCompletedEventArgs)
        
        Public Event RAD1_IzvjestajCompleted As System.EventHandler(Of RAD1_IzvjestajCompletedEventArgs)
        
        Public Event RAD1_2_IzvjestajCompleted As System.EventHandler(Of RAD1_2_IzvjestajCompletedEventArgs)
        
        Public Event RAD1G_IzvjestajCompleted As System.EventHandler(Of RAD1G_IzvjestajCompletedEventArgs)
        
        Public Event VOL_PopulateGridZagCompleted As System.EventHandler(Of VOL_PopulateGridZagCompletedEventArgs)
        
        Public Event VOL_PopulateGridStaCompleted As System.EventHandler(Of VOL_PopulateGridStaCompletedEventArgs)
        
        ''' <summary>
        ''' VOL_SnimiZagCompleted reports only VOL_SnimiZag. Success here says nothing about a
        ''' VOL_SnimiSta call started alongside it, which reports through its own event.
        ''' </summary>
        Public Event VOL_SnimiZagCompleted As System.EventHandler(Of VOL_SnimiZagCompletedEventArgs)
        
        Public Event VOL_SnimiStaCompleted As System.EventHandler(Of VOL_SnimiStaCompletedEventArgs)
        
        Public Event VOL_LoadZAGCompleted As System.EventHandler(Of VOL_LoadZAGCompletedEventArgs)
        
        Public Event VOL_LoadSTACompleted As System.EventHandler(Of VOL_LoadSTACompletedEventArgs)
        
        ''' <summary>
        ''' This event also carries plain AsyncCompletedEventArgs and no result. It is raised only
        ''' for VOL_BrisiZAG. A caller that starts both this delete and VOL_BrisiSTA must handle
        ''' both events to know when both have finished, because neither event reports the other's
        ''' completion.
        ''' </summary>
        Public Event VOL_BrisiZAGCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' This event, like VOL_BrisiZAG, carries no result, only Error, Cancelled and UserState.
        ''' Its failure is reported here alone and does not appear in the VOL_BrisiZAGCompleted
        ''' event.
        ''' </summary>
        Public Event VOL_BrisiSTACompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event VOL_GetPrijedlogKontaCompleted As System.EventHandler(Of VOL_GetPrijedlogKontaCompletedEventArgs)
        
        Public Event VOL_FinNalogCompleted As System.EventHandler(Of VOL_FinNalogCompletedEventArgs)
        
        Public Event VOL_FinNalog_PelriTecCompleted As System.EventHandler(Of VOL_FinNalog_PelriTecCompletedEventArgs)
        
        Public Event VOL_FinNalog_PelriTec_PrijenosCompleted As System.EventHandler(Of VOL_FinNalog_PelriTec_PrijenosCompletedEventArgs)
        
        ''' <summary>
        ''' Completions of BrisiMultiStavke arrive only here, separate from BrisiStavkuCompleted, so
        ''' a screen that uses both operations needs a handler on each event.
        ''' </summary>
        Public Event BrisiMultiStavkeCompleted As System.EventHandler(Of BrisiMultiStavkeCompletedEventArgs)
        
        Public Event Statistika_UgovoriODCompleted As System.EventHandler(Of Statistika_UgovoriODCompletedEventArgs)
        
        Public Event ObustaveGod_IzvjestajCompleted As System.EventHandler(Of ObustaveGod_IzvjestajCompletedEventArgs)
        
        Public Event Evidencija_DopuniSateDnevneCompleted As System.EventHandler(Of Evidencija_DopuniSateDnevneCompletedEventArgs)
        
        ''' <summary>
        ''' TimeSheetCompleted, TimeSheet_RekapCompleted and TimeSheet_NoviCompleted use different
        ''' args types, and each handler must declare the args type of the event it is attached to.
        ''' </summary>
        Public Event TimeSheetCompleted As System.EventHandler(Of TimeSheetCompletedEventArgs)
        
        Public Event TimeSheet_RekapCompleted As System.EventHandler(Of TimeSheet_RekapCompletedEventArgs)
        
        ''' <summary>
        ''' This event carries plain AsyncCompletedEventArgs, so the handler receives no count or
        ''' list of what was removed. Completion with Error set to Nothing and Cancelled set to
        ''' False is the only success signal it gets.
        ''' </summary>
        Public Event Evidencija_BrisiSVECompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event Evidencija_PopulateCBORadniciCompleted As System.EventHandler(Of Evidencija_PopulateCBORadniciCompletedEventArgs)
        
        Public Event Invalidi_EP2Completed As System.EventHandler(Of Invalidi_EP2CompletedEventArgs)
        
        Public Event Invalidi_EP3Completed As System.EventHandler(Of Invalidi_EP3CompletedEventArgs)
        
        Public Event UgovoriOD_GodisnjiFBH_NoviCompleted As System.EventHandler(Of UgovoriOD_GodisnjiFBH_NoviCompletedEventArgs)
        
        Public Event OsvjeziRadniStazCompleted As System.EventHandler(Of OsvjeziRadniStazCompletedEventArgs)
        
        Public Event DodajOsnovicuSvimRadnicimaCompleted As System.EventHandler(Of DodajOsnovicuSvimRadnicimaCompletedEventArgs)
        
        Public Event GetUserOdjeliCompleted As System.EventHandler(Of GetUserOdjeliCompletedEventArgs)
        
        Public Event GetUserOdjeli_ELICompleted As System.EventHandler(Of GetUserOdjeli_ELICompletedEventArgs)
        
        Public Event MaticnaEvidencijaCompleted As System.EventHandler(Of MaticnaEvidencijaCompletedEventArgs)
        
        Public Event TimeSheet_NoviCompleted As System.EventHandler(Of TimeSheet_NoviCompletedEventArgs)
        
        Public Event ImportXML_TringCompleted As System.EventHandler(Of ImportXML_TringCompletedEventArgs)
        
        Public Event Posto_PopulateGRIDCompleted As System.EventHandler(Of Posto_PopulateGRIDCompletedEventArgs)
        
        Public Event Elektronski_MIP1023_RSCompleted As System.EventHandler(Of Elektronski_MIP1023_RSCompletedEventArgs)
        
        Public Event MIP1023_Izvjestaj_RSCompleted As System.EventHandler(Of MIP1023_Izvjestaj_RSCompletedEventArgs)
        
        Public Event Plate_ExportPripremaCompleted As System.EventHandler(Of Plate_ExportPripremaCompletedEventArgs)
        
        ''' <summary>
        ''' Closing or aborting the client detaches no handler from this or any other event here.
        ''' Handlers are removed only by RemoveHandler or by reassigning a WithEvents variable.
        ''' </summary>
        Public Event Plate_getZadnjiDobitTuristickeSumeCompleted As System.EventHandler(Of Plate_getZadnjiDobitTuristickeSumeCompletedEventArgs)
        
    End Class
    
End Namespace
