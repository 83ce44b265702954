' Wraps the ICloudGK service contract in a Windows Communication Foundation client. CloudGKClient
' derives from ClientBase(Of ICloudGK), so every operation goes over the one channel that
' ClientBase keeps for an instance, and it implements the same interface so callers can use it
' wherever ICloudGK is expected. For the event-based asynchronous style, each operation gets
' private delegate fields and one public Completed event. The begin delegate, end delegate and
' completion callback are handed together to ClientBase.InvokeAsync, and the event reports the
' outcome. All fields and events belong to the instance, so two client objects share no handlers,
' while every call on one object shares its channel and its events. The DebuggerStepThrough
' attribute makes the debugger's Step Into pass over this class's members.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Threading

Namespace CloudGK
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' A SendOrPostCallback takes one Object, which InvokeAsync fills with the
        ''' InvokeAsyncCompletedEventArgs. InvokeAsync posts it through the SynchronizationContext
        ''' that was current when the call started. A call begun on a Windows Forms UI thread
        ''' completes back on that thread and may touch controls directly. A call begun on a
        ''' thread-pool thread with no context completes on a pool thread and must marshal to the UI
        ''' itself. Blocking the UI thread while it waits for such a call keeps the posted callback
        ''' from ever running there.
        ''' </summary>
        Private onSS_INV_KnjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like every delegate field here it has no initializer, so it holds Nothing when the
        ''' client is constructed. Code that hands it to InvokeAsync needs it assigned first. Since
        ''' it is an instance field, each client object needs its own assignment and gets its own
        ''' delegate.
        ''' </summary>
        Private onSS_INV_VratiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onUF_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' BeginOperationDelegate is ClientBase's nested delegate type. It takes the call's inputs
        ''' as an Object array plus an AsyncCallback and a state object, and returns an
        ''' IAsyncResult. InvokeAsync runs it on the calling thread before returning, so the inputs
        ''' reach the UF_Brisi request only by their position and count in that array. The compiler
        ''' does not check either one.
        ''' </summary>
        Private onBeginUF_BrisiDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' EndOperationDelegate takes the IAsyncResult that the begin delegate returned and gives
        ''' back the outputs as an Object array. InvokeAsync calls it when the request finishes, on
        ''' whatever thread the channel completes on. The array becomes Results in the
        ''' InvokeAsyncCompletedEventArgs handed to the completion callback. If the end delegate
        ''' throws, there is no array, and the exception travels in Error instead.
        ''' </summary>
        Private onEndUF_BrisiDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The three UF_Brisi fields work as a set: the begin delegate starts the request, the end
        ''' delegate collects its outputs, and this callback reports the collected outcome through
        ''' UF_BrisiCompleted.
        ''' </summary>
        Private onUF_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUF_LoadDelegate As BeginOperationDelegate
        
        Private onEndUF_LoadDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' UF_Load reports through its own typed event, separate from UF_SnimiCompleted. A screen
        ''' that saves and then loads through the UF_ sets gets the two answers on separate events.
        ''' It cannot assume that a load started alongside a save already sees that save; start the
        ''' load from the save's handler when it must.
        ''' </summary>
        Private onUF_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InvokeAsync hands this delegate an AsyncCallback and a state object of its own. The
        ''' begin code must pass both on unchanged to the channel's begin call, because InvokeAsync
        ''' learns that the request has finished only through them. Without them the end delegate
        ''' and the completion callback would not run for a call that does not complete
        ''' synchronously.
        ''' </summary>
        Private onBeginUF_PovratNalogaGridDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' The end delegate must receive the same IAsyncResult that the begin delegate returned.
        ''' InvokeAsync keeps that pairing for each call itself, so one delegate pair stored in
        ''' these fields can serve several overlapping UF_PovratNalogaGrid calls.
        ''' </summary>
        Private onEndUF_PovratNalogaGridDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' UF_PovratNalogaGrid and PopulateGridPovratNaloga further down are separate operations
        ''' with separate callbacks and events. Refreshing one grid gives no signal to a handler
        ''' waiting on the other.
        ''' </summary>
        Private onUF_PovratNalogaGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UF_KontoPretPorez_Snimi and UF_KontoPretPorez_Load are sets distinct from UF_Snimi and
        ''' UF_Load. Handlers on UF_SnimiCompleted and UF_LoadCompleted are not raised for them.
        ''' </summary>
        Private onBeginUF_KontoPretPorez_SnimiDelegate As BeginOperationDelegate
        
        Private onEndUF_KontoPretPorez_SnimiDelegate As EndOperationDelegate
        
        Private onUF_KontoPretPorez_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUF_KontoPretPorez_LoadDelegate As BeginOperationDelegate
        
        Private onEndUF_KontoPretPorez_LoadDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Nothing here orders UF_KontoPretPorez_Snimi and UF_KontoPretPorez_Load when they are
        ''' started back to back. To read back a value just saved, start the load from the Snimi
        ''' handler after its e.Error is Nothing.
        ''' </summary>
        Private onUF_KontoPretPorez_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_PromjeniDatumNalogaDokumentaPS is one of four date-change sets, with
        ''' PromjeniDatumNaloga, PromjeniDatumNaloga_Stalna and PromjenaDatumaNaDijeluNaloga. Each
        ''' raises only its own event, so a screen that listens for one is not told when another
        ''' finishes.
        ''' </summary>
        Private onBeginGK_PromjeniDatumNalogaDokumentaPSDelegate As BeginOperationDelegate
        
        Private onEndGK_PromjeniDatumNalogaDokumentaPSDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Its completion arrives with the typed
        ''' GK_PromjeniDatumNalogaDokumentaPSCompletedEventArgs. PromjenaDatumaNaDijeluNaloga's
        ''' event has only AsyncCompletedEventArgs, so code that handles both date-change sets needs
        ''' two handler signatures.
        ''' </summary>
        Private onGK_PromjeniDatumNalogaDokumentaPSCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStalna_ExportXMLDelegate As BeginOperationDelegate
        
        Private onEndStalna_ExportXMLDelegate As EndOperationDelegate
        
        Private onStalna_ExportXMLCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_IOS_IzvjestajSlanjaEmailaDelegate As BeginOperationDelegate
        
        Private onEndGK_IOS_IzvjestajSlanjaEmailaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A request that fails after it has started, for example because the channel was aborted
        ''' mid-call, is not thrown at the code that started GK_IOS_IzvjestajSlanjaEmaila. It comes
        ''' back through this callback in Error.
        ''' </summary>
        Private onGK_IOS_IzvjestajSlanjaEmailaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_SS_PocStanje_Byte has a sibling, GK_SS_PocStanje_Byte_ObrJed, with its own set and
        ''' its own event. Switching a screen from one to the other means moving its handler to the
        ''' other event as well.
        ''' </summary>
        Private onBeginGK_SS_PocStanje_ByteDelegate As BeginOperationDelegate
        
        Private onEndGK_SS_PocStanje_ByteDelegate As EndOperationDelegate
        
        Private onGK_SS_PocStanje_ByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_SaldoKupcaZaFakturuDelegate As BeginOperationDelegate
        
        Private onEndGK_SaldoKupcaZaFakturuDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' On a Windows Forms context, Post queues the callback behind the messages already
        ''' waiting. A completion that becomes ready during a click handler therefore runs only
        ''' after that click handler has returned, even if the server answered at once.
        ''' </summary>
        Private onGK_SaldoKupcaZaFakturuCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Five sets share almost the same name: KarticeIzvjestajBrziByte,
        ''' KarticeIzvjestajBrziByteExt, KarticeIzvjestajBrziPrometByte,
        ''' KarticeIzvjestajBrziCrnaLista and KarticeIzvjestajiBrzi. The last differs by one letter
        ''' in Izvjestaji. Each raises only its own Completed event, so a handler wired to a
        ''' near-match name stays silent.
        ''' </summary>
        Private onBeginKarticeIzvjestajBrziByteDelegate As BeginOperationDelegate
        
        Private onEndKarticeIzvjestajBrziByteDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Visual Basic's relaxed delegate conversion lets AddHandler attach a Sub with no
        ''' parameters to any event here, so such a handler compiles against the wrong Kartice event
        ''' just as well as the right one. If the e parameter is declared with the exact event-args
        ''' type, the compiler flags an event whose argument type does not convert to it.
        ''' </summary>
        Private onKarticeIzvjestajBrziByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The inputs for KarticeIzvjestajBrziByteExt travel as an untyped Object array, in
        ''' parameter order. For an operation with two inputs they must sit at index 0 and index 1.
        ''' An array of length one fails only when the begin delegate runs, and that failure reaches
        ''' the caller through the completion's Error rather than at compile time.
        ''' </summary>
        Private onBeginKarticeIzvjestajBrziByteExtDelegate As BeginOperationDelegate
        
        Private onEndKarticeIzvjestajBrziByteExtDelegate As EndOperationDelegate
        
        Private onKarticeIzvjestajBrziByteExtCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKarticeIzvjestajBrziPrometByteDelegate As BeginOperationDelegate
        
        Private onEndKarticeIzvjestajBrziPrometByteDelegate As EndOperationDelegate
        
        Private onKarticeIzvjestajBrziPrometByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_GotovinskiTokovi and GK_GotovinskiIndirektna are independent operations, each with
        ''' its own event.
        ''' </summary>
        Private onBeginGK_GotovinskiTokoviDelegate As BeginOperationDelegate
        
        Private onEndGK_GotovinskiTokoviDelegate As EndOperationDelegate
        
        Private onGK_GotovinskiTokoviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_GotovinskiIndirektnaDelegate As BeginOperationDelegate
        
        Private onEndGK_GotovinskiIndirektnaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' When started together, GK_GotovinskiTokovi and GK_GotovinskiIndirektna can finish in
        ''' either order. A screen that needs both results must keep the first answer until the
        ''' second arrives. For example, it can count completions, act when the count reaches two,
        ''' and reset it to zero before starting the pair again.
        ''' </summary>
        Private onGK_GotovinskiIndirektnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Names in this contract spell this group three ways: KUF_KIF_ here, KUFKIF_ and GKKUFKIF
        ''' further down, and Elektronski_KUFKIF as well. A text search on one spelling misses the
        ''' others.
        ''' </summary>
        Private onBeginKUF_KIF_UsporediGKDelegate As BeginOperationDelegate
        
        Private onEndKUF_KIF_UsporediGKDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Without a SynchronizationContext, as in a console or service host, completions are
        ''' posted to the thread pool. Two answers that arrive close together can then run their
        ''' handlers at the same moment on different threads, so any field those handlers share
        ''' needs a lock.
        ''' </summary>
        Private onKUF_KIF_UsporediGKCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ProvjereKnjizenja has three more variants further down: _RM_GK, _RM_GK2 and _RM_GK3.
        ''' Each has its own set and event, and nothing in this class links them. Handlers must be
        ''' attached to the variant that is actually called.
        ''' </summary>
        Private onBeginProvjereKnjizenjaDelegate As BeginOperationDelegate
        
        Private onEndProvjereKnjizenjaDelegate As EndOperationDelegate
        
        Private onProvjereKnjizenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Budzet_Report, Budzet_Report2 and Budzet_Report2A are three separate operations.
        ''' BudgetIzvrsenjeReport further down spells its prefix Budget, so a search on Budzet does
        ''' not find it.
        ''' </summary>
        Private onBeginBudzet_ReportDelegate As BeginOperationDelegate
        
        Private onEndBudzet_ReportDelegate As EndOperationDelegate
        
        Private onBudzet_ReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBudzet_Report2Delegate As BeginOperationDelegate
        
        Private onEndBudzet_Report2Delegate As EndOperationDelegate
        
        ''' <summary>
        ''' Budzet_Report2 is a prefix of Budzet_Report2A, whose fields sit far below, next to
        ''' Blagajna_NextUI. A text search for Budzet_Report2 lands on both operations and both
        ''' events, so check the full name before changing a handler.
        ''' </summary>
        Private onBudzet_Report2CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Galrania_ sets, including Galrania_Update_Virman and Galrania_Payroll further down,
        ''' are independent of each other. Galrania_Update_Virman is one of the eight operations
        ''' whose event carries only AsyncCompletedEventArgs.
        ''' </summary>
        Private onBeginGalrania_1Delegate As BeginOperationDelegate
        
        Private onEndGalrania_1Delegate As EndOperationDelegate
        
        Private onGalrania_1CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGalrania_2Delegate As BeginOperationDelegate
        
        Private onEndGalrania_2Delegate As EndOperationDelegate
        
        Private onGalrania_2CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGalrania_3Delegate As BeginOperationDelegate
        
        Private onEndGalrania_3Delegate As EndOperationDelegate
        
        ''' <summary>
        ''' Galrania_1, Galrania_2 and Galrania_3 differ only by the digit, and their fields, events
        ''' and event-args types follow the same numbering. A handler moved from one to another must
        ''' change the event name and the args type together.
        ''' </summary>
        Private onGalrania_3CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGalrania_Update_VirmanDelegate As BeginOperationDelegate
        
        Private onEndGalrania_Update_VirmanDelegate As EndOperationDelegate
        
        Private onGalrania_Update_VirmanCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSS_StorniranjeNalogaDelegate As BeginOperationDelegate
        
        Private onEndSS_StorniranjeNalogaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A reported error does not tell whether the server carried out the operation. A reply
        ''' lost after the server finished looks the same to this client as a request that never
        ''' arrived, so a retry started from the handler can run the operation twice.
        ''' </summary>
        Private onSS_StorniranjeNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LogEvent travels over the same client and channel as every other call here. Once this
        ''' instance is faulted, LogEvent fails too, so a failure handler that logs through this
        ''' instance cannot record the fault that broke it.
        ''' </summary>
        Private onBeginLogEventDelegate As BeginOperationDelegate
        
        Private onEndLogEventDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' A failure handler that calls LogEvent starts a second request on the same channel. That
        ''' request's outcome arrives later on LogEventCompleted, and the first handler goes on
        ''' without waiting for it.
        ''' </summary>
        Private onLogEventCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Zatvaranje_SplitUplata and GK_Rucno_Split further down are separate operations with
        ''' separate events.
        ''' </summary>
        Private onBeginZatvaranje_SplitUplataDelegate As BeginOperationDelegate
        
        Private onEndZatvaranje_SplitUplataDelegate As EndOperationDelegate
        
        Private onZatvaranje_SplitUplataCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GKPrometNaloga and GKPrometSvega further down each raise only their own event.
        ''' </summary>
        Private onBeginGKPrometNalogaDelegate As BeginOperationDelegate
        
        Private onEndGKPrometNalogaDelegate As EndOperationDelegate
        
        Private onGKPrometNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProvjereKnjizenja_RM_GKDelegate As BeginOperationDelegate
        
        Private onEndProvjereKnjizenja_RM_GKDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' ProvjereKnjizenja_RM_GK, _RM_GK2 and _RM_GK3 are declared apart from each other, between
        ''' unrelated sets. Their fields cannot all be found by reading only the block around
        ''' ProvjereKnjizenja.
        ''' </summary>
        Private onProvjereKnjizenja_RM_GKCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_KompenzacijskiNalog, the KompenzacijeWizard_ pair, Kompenzacija_Napomena and the
        ''' Kompenzacije_ group near the end are all separate sets. None of their events is raised
        ''' by a call to another.
        ''' </summary>
        Private onBeginGK_KompenzacijskiNalogDelegate As BeginOperationDelegate
        
        Private onEndGK_KompenzacijskiNalogDelegate As EndOperationDelegate
        
        Private onGK_KompenzacijskiNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GKNalozi_ImportExcel and GKNalozi_ImportXLSX are separate sets. The one a screen calls
        ''' also decides which Completed event it has to handle.
        ''' </summary>
        Private onBeginGKNalozi_ImportExcelDelegate As BeginOperationDelegate
        
        Private onEndGKNalozi_ImportExcelDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GKNalozi_ImportExcel is declared here and GKNalozi_ImportXLSX after Kamate_PopulateGRID.
        ''' Both share the GKNalozi_ prefix, so one search on that prefix finds the two sets and
        ''' their events.
        ''' </summary>
        Private onGKNalozi_ImportExcelCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPartner_ProsjecniDaniKasnjenjaDelegate As BeginOperationDelegate
        
        Private onEndPartner_ProsjecniDaniKasnjenjaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' e.UserState is whatever object was passed when the call started, Nothing included. If
        ''' several Partner_ProsjecniDaniKasnjenja calls all pass Nothing, their handlers cannot
        ''' tell the answers apart.
        ''' </summary>
        Private onPartner_ProsjecniDaniKasnjenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImport_OperaDelegate As BeginOperationDelegate
        
        Private onEndImport_OperaDelegate As EndOperationDelegate
        
        Private onImport_OperaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_SS_PocStanje_Byte_ObrJedDelegate As BeginOperationDelegate
        
        Private onEndGK_SS_PocStanje_Byte_ObrJedDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' This sibling of GK_SS_PocStanje_Byte is declared far from it, between Import_Opera and
        ''' OmoguciWebLinkNalog. Its event uses GK_SS_PocStanje_Byte_ObrJedCompletedEventArgs, so
        ''' moving a handler to it also means changing the handler's e type.
        ''' </summary>
        Private onGK_SS_PocStanje_Byte_ObrJedCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginOmoguciWebLinkNalogDelegate As BeginOperationDelegate
        
        Private onEndOmoguciWebLinkNalogDelegate As EndOperationDelegate
        
        Private onOmoguciWebLinkNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginObrt_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndObrt_PopulateGridDelegate As EndOperationDelegate
        
        Private onObrt_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginObrt_UpdateDelegate As BeginOperationDelegate
        
        Private onEndObrt_UpdateDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Obrt_Update and Obrt_PopulateGrid are independent requests. When started together, the
        ''' grid call can return rows read before the update finishes. To show updated rows, start
        ''' Obrt_PopulateGrid from the Obrt_Update handler once e.Error is Nothing.
        ''' </summary>
        Private onObrt_UpdateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBlagajna_NextUIDelegate As BeginOperationDelegate
        
        Private onEndBlagajna_NextUIDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Blagajna_NextUI sits between Obrt_Update and Budzet_Report2A. It has no link to the
        ''' three Report_ sets for Blagajna near the end, which keep their own fields and events.
        ''' </summary>
        Private onBlagajna_NextUICompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBudzet_Report2ADelegate As BeginOperationDelegate
        
        Private onEndBudzet_Report2ADelegate As EndOperationDelegate
        
        Private onBudzet_Report2ACompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ZbirniNalog and ZbirniNalogOpcije further down are different operations, so
        ''' ZbirniNalogCompleted does not report the options call.
        ''' </summary>
        Private onBeginZbirniNalogDelegate As BeginOperationDelegate
        
        Private onEndZbirniNalogDelegate As EndOperationDelegate
        
        Private onZbirniNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four LansaTo_ sets are independent. LansaTo_Snimi and LansaTo_Pravila_Snimi are
        ''' different operations, and completing one never raises the other's event.
        ''' </summary>
        Private onBeginLansaTo_Pravila_PopulateDTPDelegate As BeginOperationDelegate
        
        Private onEndLansaTo_Pravila_PopulateDTPDelegate As EndOperationDelegate
        
        Private onLansaTo_Pravila_PopulateDTPCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLansaTo_Pravila_PopulateGRIDDelegate As BeginOperationDelegate
        
        Private onEndLansaTo_Pravila_PopulateGRIDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The two LansaTo_Pravila_Populate sets end in DTP and GRID, and each completes through
        ''' its own typed event. A form that fills both controls gets two independent callbacks that
        ''' can arrive in either order.
        ''' </summary>
        Private onLansaTo_Pravila_PopulateGRIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLansaTo_Pravila_SnimiDelegate As BeginOperationDelegate
        
        Private onEndLansaTo_Pravila_SnimiDelegate As EndOperationDelegate
        
        Private onLansaTo_Pravila_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLansaTo_SnimiDelegate As BeginOperationDelegate
        
        Private onEndLansaTo_SnimiDelegate As EndOperationDelegate
        
        Private onLansaTo_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_SnimiPoShemiBatch is a separate set from SnimiShemuKnjizenja and BrisiShemuKnjizenja
        ''' further down.
        ''' </summary>
        Private onBeginGK_SnimiPoShemiBatchDelegate As BeginOperationDelegate
        
        Private onEndGK_SnimiPoShemiBatchDelegate As EndOperationDelegate
        
        Private onGK_SnimiPoShemiBatchCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProjeniObrJedUTekucuDelegate As BeginOperationDelegate
        
        Private onEndProjeniObrJedUTekucuDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' ProjeniObrJedUTekucu is spelled Projeni, not Promjeni as in the date-change sets, so a
        ''' search on Promjeni does not find it or its event.
        ''' </summary>
        Private onProjeniObrJedUTekucuCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' BudgetIzvrsenjeReport uses the spelling Budget, unlike the Budzet_ group above. Keep
        ''' this in mind when searching for every report call of that group.
        ''' </summary>
        Private onBeginBudgetIzvrsenjeReportDelegate As BeginOperationDelegate
        
        Private onEndBudgetIzvrsenjeReportDelegate As EndOperationDelegate
        
        Private onBudgetIzvrsenjeReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPreracunajPoKoeficijentuDelegate As BeginOperationDelegate
        
        Private onEndPreracunajPoKoeficijentuDelegate As EndOperationDelegate
        
        Private onPreracunajPoKoeficijentuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSS_Posto_PopulateGRIDDelegate As BeginOperationDelegate
        
        Private onEndSS_Posto_PopulateGRIDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SS_Posto_PopulateGRID is an SS_ set apart from SS_INV_Knjizi, SS_INV_Vrati and
        ''' SS_StorniranjeNaloga. Each of these completes through its own event only.
        ''' </summary>
        Private onSS_Posto_PopulateGRIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGalrania_PayrollDelegate As BeginOperationDelegate
        
        Private onEndGalrania_PayrollDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Galrania_Payroll is declared far from Galrania_1 through Galrania_Update_Virman, between
        ''' SS_Posto_PopulateGRID and Kamate_PopulateGRID. Its event carries its own typed
        ''' arguments.
        ''' </summary>
        Private onGalrania_PayrollCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKamate_PopulateGRIDDelegate As BeginOperationDelegate
        
        Private onEndKamate_PopulateGRIDDelegate As EndOperationDelegate
        
        Private onKamate_PopulateGRIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKNalozi_ImportXLSXDelegate As BeginOperationDelegate
        
        Private onEndGKNalozi_ImportXLSXDelegate As EndOperationDelegate
        
        Private onGKNalozi_ImportXLSXCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DaLiJeVecKnjizenDokument, DaliVecPostojiOvajNalog and
        ''' GKNalog_ImportXML_ProvjeraPostojanja each answer in their own round trip, apart from any
        ''' later call that acts on the answer. Nothing in this class holds server state between the
        ''' check and that later call, so a change made in between is not blocked here. The capitals
        ''' differ, DaLi against Dali, which matters for case-sensitive searches.
        ''' </summary>
        Private onBeginDaLiJeVecKnjizenDokumentDelegate As BeginOperationDelegate
        
        Private onEndDaLiJeVecKnjizenDokumentDelegate As EndOperationDelegate
        
        Private onDaLiJeVecKnjizenDokumentCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GKRasporedTroskova and GKRasporedTroskova_Nalog are separate sets with separate events.
        ''' </summary>
        Private onBeginGKRasporedTroskovaDelegate As BeginOperationDelegate
        
        Private onEndGKRasporedTroskovaDelegate As EndOperationDelegate
        
        Private onGKRasporedTroskovaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKRasporedTroskova_NalogDelegate As BeginOperationDelegate
        
        Private onEndGKRasporedTroskova_NalogDelegate As EndOperationDelegate
        
        Private onGKRasporedTroskova_NalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBilansKupacaReportDelegate As BeginOperationDelegate
        
        Private onEndBilansKupacaReportDelegate As EndOperationDelegate
        
        Private onBilansKupacaReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three AVR_ operations, PopulateGRID, Knjizi and Razduzi, each complete through their
        ''' own event.
        ''' </summary>
        Private onBeginAVR_PopulateGRIDDelegate As BeginOperationDelegate
        
        Private onEndAVR_PopulateGRIDDelegate As EndOperationDelegate
        
        Private onAVR_PopulateGRIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAVR_KnjiziDelegate As BeginOperationDelegate
        
        Private onEndAVR_KnjiziDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' AVR_KnjiziCompleted is separate from KnjiziCompleted. A screen that calls both
        ''' AVR_Knjizi and Knjizi gets two events and has to wait for each before it treats its work
        ''' as done.
        ''' </summary>
        Private onAVR_KnjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAVR_RazduziDelegate As BeginOperationDelegate
        
        Private onEndAVR_RazduziDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' AVR_Razduzi and GK_RazduziVezni share part of a name and nothing else: they have
        ''' different fields and different events. Of the two, only GK_RazduziVezni's event lacks a
        ''' typed argument.
        ''' </summary>
        Private onAVR_RazduziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridKontaPoNaloguDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridKontaPoNaloguDelegate As EndOperationDelegate
        
        Private onPopulateGridKontaPoNaloguCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginZbirniNalogOpcijeDelegate As BeginOperationDelegate
        
        Private onEndZbirniNalogOpcijeDelegate As EndOperationDelegate
        
        Private onZbirniNalogOpcijeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' KompenzacijeWizard_GRID and KompenzacijeWizard_Snimi are separate from the
        ''' Kompenzacije_Grid and Kompenzacije_Snimi sets further down. A handler on one pair hears
        ''' nothing from the other.
        ''' </summary>
        Private onBeginKompenzacijeWizard_GRIDDelegate As BeginOperationDelegate
        
        Private onEndKompenzacijeWizard_GRIDDelegate As EndOperationDelegate
        
        Private onKompenzacijeWizard_GRIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompenzacijeWizard_SnimiDelegate As BeginOperationDelegate
        
        Private onEndKompenzacijeWizard_SnimiDelegate As EndOperationDelegate
        
        Private onKompenzacijeWizard_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PopulateCBOGodinaSSInventura is a different operation from PopulateCBOGodina and
        ''' PopulateCBOGodinaSS further down. The three raise three different events.
        ''' </summary>
        Private onBeginPopulateCBOGodinaSSInventuraDelegate As BeginOperationDelegate
        
        Private onEndPopulateCBOGodinaSSInventuraDelegate As EndOperationDelegate
        
        Private onPopulateCBOGodinaSSInventuraCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGRIDZagSSInventuraDelegate As BeginOperationDelegate
        
        Private onEndPopulateGRIDZagSSInventuraDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' PopulateGRIDZagSSInventura and PopulateGRIDStaSSInventura differ by three letters. When
        ''' started together they complete in either order. A screen that builds the second request
        ''' from the first answer must start the second from the first one's handler.
        ''' </summary>
        Private onPopulateGRIDZagSSInventuraCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGRIDStaSSInventuraDelegate As BeginOperationDelegate
        
        Private onEndPopulateGRIDStaSSInventuraDelegate As EndOperationDelegate
        
        Private onPopulateGRIDStaSSInventuraCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DospPotDok comes in four sets: plain, _MultiPartner, _NeHronoloski and
        ''' _MultiPartner_NeHronoloski. A screen that picks the variant by an option must also pick
        ''' the matching Completed event, or its handler never fires.
        ''' </summary>
        Private onBeginDospPotDokDelegate As BeginOperationDelegate
        
        Private onEndDospPotDokDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Worked example: two DospPotDok calls are started with userState 1 and then 2. If the
        ''' second answer arrives first, the handler runs with e.UserState equal to 2 before it runs
        ''' with 1. A handler that fills one grid must match the state to the request it belongs to,
        ''' not to the order of arrival.
        ''' </summary>
        Private onDospPotDokCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDospPotDok_MultiPartnerDelegate As BeginOperationDelegate
        
        Private onEndDospPotDok_MultiPartnerDelegate As EndOperationDelegate
        
        Private onDospPotDok_MultiPartnerCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PopulateGRIDSSInventuraIzPomDok and SSInventuraIzPomDok are separate sets. Completing
        ''' the grid call does not signal the other.
        ''' </summary>
        Private onBeginPopulateGRIDSSInventuraIzPomDokDelegate As BeginOperationDelegate
        
        Private onEndPopulateGRIDSSInventuraIzPomDokDelegate As EndOperationDelegate
        
        Private onPopulateGRIDSSInventuraIzPomDokCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSSInventuraIzPomDokDelegate As BeginOperationDelegate
        
        Private onEndSSInventuraIzPomDokDelegate As EndOperationDelegate
        
        Private onSSInventuraIzPomDokCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDospPotDok_NeHronoloskiDelegate As BeginOperationDelegate
        
        Private onEndDospPotDok_NeHronoloskiDelegate As EndOperationDelegate
        
        Private onDospPotDok_NeHronoloskiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDospPotDok_MultiPartner_NeHronoloskiDelegate As BeginOperationDelegate
        
        Private onEndDospPotDok_MultiPartner_NeHronoloskiDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' DospPotDok_MultiPartner_NeHronoloski joins both suffixes into a fourth operation.
        ''' Calling it raises neither DospPotDok_MultiPartnerCompleted nor
        ''' DospPotDok_NeHronoloskiCompleted.
        ''' </summary>
        Private onDospPotDok_MultiPartner_NeHronoloskiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKM_ZamjeniStraneDelegate As BeginOperationDelegate
        
        Private onEndGKM_ZamjeniStraneDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GKM_ZamjeniStrane uses the prefix GKM_, unlike the GK_ and GKKUFKIF sets, so a search on
        ''' GK_ does not match it.
        ''' </summary>
        Private onGKM_ZamjeniStraneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompenzacija_NapomenaDelegate As BeginOperationDelegate
        
        Private onEndKompenzacija_NapomenaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Kompenzacija_Napomena uses the singular Kompenzacija, unlike the KompenzacijeWizard_ and
        ''' Kompenzacije_ sets, so a search on Kompenzacije misses it and its event.
        ''' </summary>
        Private onKompenzacija_NapomenaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProvjereKnjizenja_RM_GK2Delegate As BeginOperationDelegate
        
        Private onEndProvjereKnjizenja_RM_GK2Delegate As EndOperationDelegate
        
        Private onProvjereKnjizenja_RM_GK2CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginTRIMDelegate As BeginOperationDelegate
        
        Private onEndTRIMDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Visual Basic identifiers ignore case, so TRIMCompleted and TrimCompleted name the same
        ''' event in code. A case-sensitive text search still treats them as different strings.
        ''' </summary>
        Private onTRIMCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginJIB_PIBDelegate As BeginOperationDelegate
        
        Private onEndJIB_PIBDelegate As EndOperationDelegate
        
        Private onJIB_PIBCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The two UlazneFakture_ sets each raise their own event.
        ''' </summary>
        Private onBeginUlazneFakture_Copy_PasteDelegate As BeginOperationDelegate
        
        Private onEndUlazneFakture_Copy_PasteDelegate As EndOperationDelegate
        
        Private onUlazneFakture_Copy_PasteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUlazneFakture_GetStavkePartneraDelegate As BeginOperationDelegate
        
        Private onEndUlazneFakture_GetStavkePartneraDelegate As EndOperationDelegate
        
        Private onUlazneFakture_GetStavkePartneraCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Sitna_Saldokonta_PopulateDG and Sitna_Saldokonta_Kreiraj are separate. When one must
        ''' finish before the other starts, chain them from a Completed handler.
        ''' </summary>
        Private onBeginSitna_Saldokonta_PopulateDGDelegate As BeginOperationDelegate
        
        Private onEndSitna_Saldokonta_PopulateDGDelegate As EndOperationDelegate
        
        Private onSitna_Saldokonta_PopulateDGCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSitna_Saldokonta_KreirajDelegate As BeginOperationDelegate
        
        Private onEndSitna_Saldokonta_KreirajDelegate As EndOperationDelegate
        
        Private onSitna_Saldokonta_KreirajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProvjereKnjizenja_RM_GK3Delegate As BeginOperationDelegate
        
        Private onEndProvjereKnjizenja_RM_GK3Delegate As EndOperationDelegate
        
        Private onProvjereKnjizenja_RM_GK3CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginElektronski_KUFKIFDelegate As BeginOperationDelegate
        
        Private onEndElektronski_KUFKIFDelegate As EndOperationDelegate
        
        Private onElektronski_KUFKIFCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridPlociceSQLDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridPlociceSQLDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' PopulateGridPlociceSQL and StalnaPlocice further down both contain Plocice but are
        ''' separate sets. Each raises only its own event.
        ''' </summary>
        Private onPopulateGridPlociceSQLCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_Rucno_Auto sits apart from the GK_Rucno_ group further down, which has Partneri,
        ''' Racuni, Uplate_Vezane, Uplate_Slobodne, Update_Vezni and Split. Each raises only its own
        ''' event.
        ''' </summary>
        Private onBeginGK_Rucno_AutoDelegate As BeginOperationDelegate
        
        Private onEndGK_Rucno_AutoDelegate As EndOperationDelegate
        
        Private onGK_Rucno_AutoCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GKKUFKIF sets for TD, DPDV, RefreshTD and Taraba, and SaldiranjePDV among them, are
        ''' independent calls. Started together, they may complete in any order.
        ''' </summary>
        Private onBeginGKKUFKIFPromjenaTDDelegate As BeginOperationDelegate
        
        Private onEndGKKUFKIFPromjenaTDDelegate As EndOperationDelegate
        
        Private onGKKUFKIFPromjenaTDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKKUFKIFPromjenaDPDVDelegate As BeginOperationDelegate
        
        Private onEndGKKUFKIFPromjenaDPDVDelegate As EndOperationDelegate
        
        Private onGKKUFKIFPromjenaDPDVCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKKUFKIFRefreshTDDelegate As BeginOperationDelegate
        
        Private onEndGKKUFKIFRefreshTDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GKKUFKIFRefreshTD and GKKUFKIFPromjenaTD both end in TD. When a refresh must show a
        ''' change, start GKKUFKIFRefreshTD from the GKKUFKIFPromjenaTD handler after e.Error is
        ''' Nothing, not in the same step.
        ''' </summary>
        Private onGKKUFKIFRefreshTDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSaldiranjePDVDelegate As BeginOperationDelegate
        
        Private onEndSaldiranjePDVDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SaldiranjePDV sits among the GKKUFKIF sets but has no GKKUFKIF prefix, so a search on
        ''' that prefix misses it.
        ''' </summary>
        Private onSaldiranjePDVCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKKUFKIFPromjenaTarabaDelegate As BeginOperationDelegate
        
        Private onEndGKKUFKIFPromjenaTarabaDelegate As EndOperationDelegate
        
        Private onGKKUFKIFPromjenaTarabaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKPromjenaBrojaNalogaDelegate As BeginOperationDelegate
        
        Private onEndGKPromjenaBrojaNalogaDelegate As EndOperationDelegate
        
        Private onGKPromjenaBrojaNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKPrometSvegaDelegate As BeginOperationDelegate
        
        Private onEndGKPrometSvegaDelegate As EndOperationDelegate
        
        Private onGKPrometSvegaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKKarticeDetaljiKnjizenjaDelegate As BeginOperationDelegate
        
        Private onEndGKKarticeDetaljiKnjizenjaDelegate As EndOperationDelegate
        
        Private onGKKarticeDetaljiKnjizenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKKarticeIzvjestajObrJedDelegate As BeginOperationDelegate
        
        Private onEndGKKarticeIzvjestajObrJedDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GKKarticeDetaljiKnjizenja and GKKarticeIzvjestajObrJed carry a GK prefix that the other
        ''' Kartice sets lack. A search on KarticeIzvjestaj finds GKKarticeIzvjestajObrJed along
        ''' with the five sets whose names have Brzi.
        ''' </summary>
        Private onGKKarticeIzvjestajObrJedCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKarticeIzvjestajiBrziDelegate As BeginOperationDelegate
        
        Private onEndKarticeIzvjestajiBrziDelegate As EndOperationDelegate
        
        Private onKarticeIzvjestajiBrziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKarticeIzvjestajBrziCrnaListaDelegate As BeginOperationDelegate
        
        Private onEndKarticeIzvjestajBrziCrnaListaDelegate As EndOperationDelegate
        
        Private onKarticeIzvjestajBrziCrnaListaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PopulateTreeListView, PopulateTreeListView_Byte and PopulateTreeListView_Stalna further
        ''' down are three operations with three events.
        ''' </summary>
        Private onBeginPopulateTreeListViewDelegate As BeginOperationDelegate
        
        Private onEndPopulateTreeListViewDelegate As EndOperationDelegate
        
        Private onPopulateTreeListViewCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateTreeListView_ByteDelegate As BeginOperationDelegate
        
        Private onEndPopulateTreeListView_ByteDelegate As EndOperationDelegate
        
        Private onPopulateTreeListView_ByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PopulateGridCompleted is raised only for PopulateGrid itself. The PopulateGrid_Stalna,
        ''' PopulateGrid_Stalna_Knjizenje, PopulateGridNaloga, PopulateGridNaloga_Stalna,
        ''' PopulateGridPovratNaloga, PopulateGridPovratNaloga_Stalna, PopulateGridKontaPoNalogu and
        ''' PopulateGridPlociceSQL sets each raise their own.
        ''' </summary>
        Private onBeginPopulateGridDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridDelegate As EndOperationDelegate
        
        Private onPopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimiStavkuDelegate As BeginOperationDelegate
        
        Private onEndSnimiStavkuDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SnimiStavku and SnimiStavku_Stalna are different operations. Saving through one raises
        ''' only its own Completed event.
        ''' </summary>
        Private onSnimiStavkuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisiStavkuDelegate As BeginOperationDelegate
        
        Private onEndBrisiStavkuDelegate As EndOperationDelegate
        
        Private onBrisiStavkuCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RazmjenaGK, RazmjenaSS and RazmjenaRM are separate sets. Started together, they may
        ''' complete in any order.
        ''' </summary>
        Private onBeginRazmjenaGKDelegate As BeginOperationDelegate
        
        Private onEndRazmjenaGKDelegate As EndOperationDelegate
        
        Private onRazmjenaGKCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRazmjenaSSDelegate As BeginOperationDelegate
        
        Private onEndRazmjenaSSDelegate As EndOperationDelegate
        
        Private onRazmjenaSSCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRazmjenaRMDelegate As BeginOperationDelegate
        
        Private onEndRazmjenaRMDelegate As EndOperationDelegate
        
        Private onRazmjenaRMCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' BrisiNalog and BrisiNalog_Stalna, like BrisiStavku and BrisiStavku_Stalna, are different
        ''' operations. Deleting through one never raises the other's event.
        ''' </summary>
        Private onBeginBrisiNalogDelegate As BeginOperationDelegate
        
        Private onEndBrisiNalogDelegate As EndOperationDelegate
        
        Private onBrisiNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSpajanjeStavkiDelegate As BeginOperationDelegate
        
        Private onEndSpajanjeStavkiDelegate As EndOperationDelegate
        
        Private onSpajanjeStavkiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridPovratNalogaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridPovratNalogaDelegate As EndOperationDelegate
        
        Private onPopulateGridPovratNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridPovratNaloga_StalnaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridPovratNaloga_StalnaDelegate As EndOperationDelegate
        
        Private onPopulateGridPovratNaloga_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisiShemuKnjizenjaDelegate As BeginOperationDelegate
        
        Private onEndBrisiShemuKnjizenjaDelegate As EndOperationDelegate
        
        Private onBrisiShemuKnjizenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimiShemuKnjizenjaDelegate As BeginOperationDelegate
        
        Private onEndSnimiShemuKnjizenjaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SnimiShemuKnjizenja and BrisiShemuKnjizenja are independent. A list that must reflect
        ''' either change has to be reloaded from that call's own handler.
        ''' </summary>
        Private onSnimiShemuKnjizenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetNalogDatum, GetZadnjiNalog, LoadStavku, ProvjeraDatumaNaloga and PromjeniDatumNaloga
        ''' each have a _Stalna twin further down, with its own set and event.
        ''' PrethodniSaldoBlagajne and UpdateFlagRashod, placed among them, have no twin. Calling a
        ''' twin raises only the twin's event.
        ''' </summary>
        Private onBeginGetNalogDatumDelegate As BeginOperationDelegate
        
        Private onEndGetNalogDatumDelegate As EndOperationDelegate
        
        Private onGetNalogDatumCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetZadnjiNalogDelegate As BeginOperationDelegate
        
        Private onEndGetZadnjiNalogDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GetZadnjiNalog and GetNalogDatum are separate round trips. A value read from one and
        ''' used in the other's request can change on the server in between, since nothing here
        ''' holds the two calls together.
        ''' </summary>
        Private onGetZadnjiNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLoadStavkuDelegate As BeginOperationDelegate
        
        Private onEndLoadStavkuDelegate As EndOperationDelegate
        
        Private onLoadStavkuCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProvjeraDatumaNalogaDelegate As BeginOperationDelegate
        
        Private onEndProvjeraDatumaNalogaDelegate As EndOperationDelegate
        
        Private onProvjeraDatumaNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPromjeniDatumNalogaDelegate As BeginOperationDelegate
        
        Private onEndPromjeniDatumNalogaDelegate As EndOperationDelegate
        
        Private onPromjeniDatumNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrethodniSaldoBlagajneDelegate As BeginOperationDelegate
        
        Private onEndPrethodniSaldoBlagajneDelegate As EndOperationDelegate
        
        Private onPrethodniSaldoBlagajneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdateFlagRashodDelegate As BeginOperationDelegate
        
        Private onEndUpdateFlagRashodDelegate As EndOperationDelegate
        
        Private onUpdateFlagRashodCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetNalogDatum_StalnaDelegate As BeginOperationDelegate
        
        Private onEndGetNalogDatum_StalnaDelegate As EndOperationDelegate
        
        Private onGetNalogDatum_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGetZadnjiNalog_StalnaDelegate As BeginOperationDelegate
        
        Private onEndGetZadnjiNalog_StalnaDelegate As EndOperationDelegate
        
        Private onGetZadnjiNalog_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProvjeraDatumaNaloga_StalnaDelegate As BeginOperationDelegate
        
        Private onEndProvjeraDatumaNaloga_StalnaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' ProvjeraDatumaNaloga_Stalna and PromjeniDatumNaloga_Stalna are separate calls. A check
        ''' that passes in the first binds nothing in the second, which reports its own outcome on
        ''' its own event.
        ''' </summary>
        Private onProvjeraDatumaNaloga_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPromjeniDatumNaloga_StalnaDelegate As BeginOperationDelegate
        
        Private onEndPromjeniDatumNaloga_StalnaDelegate As EndOperationDelegate
        
        Private onPromjeniDatumNaloga_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLoadStavku_StalnaDelegate As BeginOperationDelegate
        
        Private onEndLoadStavku_StalnaDelegate As EndOperationDelegate
        
        Private onLoadStavku_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimiStavku_StalnaDelegate As BeginOperationDelegate
        
        Private onEndSnimiStavku_StalnaDelegate As EndOperationDelegate
        
        Private onSnimiStavku_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGrid_StalnaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGrid_StalnaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' PopulateGrid_Stalna is a prefix of PopulateGrid_Stalna_Knjizenje, so a search for the
        ''' shorter name lands on both sets and both events.
        ''' </summary>
        Private onPopulateGrid_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGrid_Stalna_KnjizenjeDelegate As BeginOperationDelegate
        
        Private onEndPopulateGrid_Stalna_KnjizenjeDelegate As EndOperationDelegate
        
        Private onPopulateGrid_Stalna_KnjizenjeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Knjizi_Stalna is separate from Knjizi. A handler on KnjiziCompleted hears nothing from
        ''' it.
        ''' </summary>
        Private onBeginKnjizi_StalnaDelegate As BeginOperationDelegate
        
        Private onEndKnjizi_StalnaDelegate As EndOperationDelegate
        
        Private onKnjizi_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateTreeListView_StalnaDelegate As BeginOperationDelegate
        
        Private onEndPopulateTreeListView_StalnaDelegate As EndOperationDelegate
        
        Private onPopulateTreeListView_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisiNalog_StalnaDelegate As BeginOperationDelegate
        
        Private onEndBrisiNalog_StalnaDelegate As EndOperationDelegate
        
        Private onBrisiNalog_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisiStavku_StalnaDelegate As BeginOperationDelegate
        
        Private onEndBrisiStavku_StalnaDelegate As EndOperationDelegate
        
        Private onBrisiStavku_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Knjizi is distinct from Knjizi_Stalna, SS_INV_Knjizi, AVR_Knjizi, Cesije_Knjizi and
        ''' Komponezacije_Knjizi. KnjiziCompleted fires for none of those.
        ''' </summary>
        Private onBeginKnjiziDelegate As BeginOperationDelegate
        
        Private onEndKnjiziDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' If the channel faults during a call such as Knjizi, every later call on this client
        ''' fails too. Close on a faulted client throws, and Abort is the call that ends it without
        ''' an error, so calling the service again needs a new CloudGKClient.
        ''' </summary>
        Private onKnjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDaliVecPostojiOvajNalogDelegate As BeginOperationDelegate
        
        Private onEndDaliVecPostojiOvajNalogDelegate As EndOperationDelegate
        
        Private onDaliVecPostojiOvajNalogCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' KUFKIF_Standard, KIF_Prosireni, DPDVObrazac and PDVObrazac are four separate sets, each
        ''' with its own event.
        ''' </summary>
        Private onBeginKUFKIF_StandardDelegate As BeginOperationDelegate
        
        Private onEndKUFKIF_StandardDelegate As EndOperationDelegate
        
        Private onKUFKIF_StandardCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKIF_ProsireniDelegate As BeginOperationDelegate
        
        Private onEndKIF_ProsireniDelegate As EndOperationDelegate
        
        Private onKIF_ProsireniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDPDVObrazacDelegate As BeginOperationDelegate
        
        Private onEndDPDVObrazacDelegate As EndOperationDelegate
        
        Private onDPDVObrazacCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPDVObrazacDelegate As BeginOperationDelegate
        
        Private onEndPDVObrazacDelegate As EndOperationDelegate
        
        Private onPDVObrazacCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginZakljucnaKnjizenjaDelegate As BeginOperationDelegate
        
        Private onEndZakljucnaKnjizenjaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' ClientBase implements IDisposable, and Dispose calls Close. A Using block around a
        ''' client that has faulted therefore throws at End Using, on top of the fault already
        ''' reported in Error.
        ''' </summary>
        Private onZakljucnaKnjizenjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGW_Stalna_ServisiDelegate As BeginOperationDelegate
        
        Private onEndPopulateGW_Stalna_ServisiDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' PopulateGW_Stalna_Servisi uses the GW spelling shared with the KUFKIF_PopulateGW sets,
        ''' not the Grid spelling of PopulateGrid_Stalna. The _Stalna grid loads are separate
        ''' operations with separate events.
        ''' </summary>
        Private onPopulateGW_Stalna_ServisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Amortizacija_Stalna and AmortizacijaDnevna_Stalna are separate operations. Choosing one
        ''' also decides which Completed event to handle.
        ''' </summary>
        Private onBeginAmortizacija_StalnaDelegate As BeginOperationDelegate
        
        Private onEndAmortizacija_StalnaDelegate As EndOperationDelegate
        
        Private onAmortizacija_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginAmortizacijaDnevna_StalnaDelegate As BeginOperationDelegate
        
        Private onEndAmortizacijaDnevna_StalnaDelegate As EndOperationDelegate
        
        Private onAmortizacijaDnevna_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRashod_StalnaDelegate As BeginOperationDelegate
        
        Private onEndRashod_StalnaDelegate As EndOperationDelegate
        
        Private onRashod_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' BrutoBilansReport and BrutoBilansReport_SuperAnalitika each raise only their own event.
        ''' </summary>
        Private onBeginBrutoBilansReportDelegate As BeginOperationDelegate
        
        Private onEndBrutoBilansReportDelegate As EndOperationDelegate
        
        Private onBrutoBilansReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrutoBilansReport_SuperAnalitikaDelegate As BeginOperationDelegate
        
        Private onEndBrutoBilansReport_SuperAnalitikaDelegate As EndOperationDelegate
        
        Private onBrutoBilansReport_SuperAnalitikaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The KUFKIF_ sets PopulateGW, PopulateGW_Byte, Load and Snimi are independent. Start a
        ''' reload from KUFKIF_SnimiCompleted when it must see the save.
        ''' </summary>
        Private onBeginKUFKIF_PopulateGWDelegate As BeginOperationDelegate
        
        Private onEndKUFKIF_PopulateGWDelegate As EndOperationDelegate
        
        Private onKUFKIF_PopulateGWCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKUFKIF_PopulateGW_ByteDelegate As BeginOperationDelegate
        
        Private onEndKUFKIF_PopulateGW_ByteDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' KUFKIF_PopulateGW and KUFKIF_PopulateGW_Byte differ only by the _Byte suffix. They
        ''' complete through events with different argument types.
        ''' </summary>
        Private onKUFKIF_PopulateGW_ByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKUFKIF_LoadDelegate As BeginOperationDelegate
        
        Private onEndKUFKIF_LoadDelegate As EndOperationDelegate
        
        Private onKUFKIF_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKUFKIF_SnimiDelegate As BeginOperationDelegate
        
        Private onEndKUFKIF_SnimiDelegate As EndOperationDelegate
        
        Private onKUFKIF_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_SS_NaloziReport_ByteDelegate As BeginOperationDelegate
        
        Private onEndGK_SS_NaloziReport_ByteDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' How long a request may run before its event reports a timeout in Error is set by the
        ''' binding the client was built with. Nothing in this class sets that limit.
        ''' </summary>
        Private onGK_SS_NaloziReport_ByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PromjenaDatumaNaDijeluNaloga is one of the eight operations whose event carries only
        ''' AsyncCompletedEventArgs.
        ''' </summary>
        Private onBeginPromjenaDatumaNaDijeluNalogaDelegate As BeginOperationDelegate
        
        Private onEndPromjenaDatumaNaDijeluNalogaDelegate As EndOperationDelegate
        
        Private onPromjenaDatumaNaDijeluNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateCBOGodinaDelegate As BeginOperationDelegate
        
        Private onEndPopulateCBOGodinaDelegate As EndOperationDelegate
        
        Private onPopulateCBOGodinaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateCBOGodinaSSDelegate As BeginOperationDelegate
        
        Private onEndPopulateCBOGodinaSSDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' PopulateCBOGodinaSS is a prefix of PopulateCBOGodinaSSInventura, and PopulateCBOGodina
        ''' is a prefix of all three. Only the full name picks the right event when searching or
        ''' wiring handlers.
        ''' </summary>
        Private onPopulateCBOGodinaSSCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GKGodineProknjizene and GKGodineZbogZakljucavanja are different operations with
        ''' different events.
        ''' </summary>
        Private onBeginGKGodineProknjizeneDelegate As BeginOperationDelegate
        
        Private onEndGKGodineProknjizeneDelegate As EndOperationDelegate
        
        Private onGKGodineProknjizeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKGodineZbogZakljucavanjaDelegate As BeginOperationDelegate
        
        Private onEndGKGodineZbogZakljucavanjaDelegate As EndOperationDelegate
        
        Private onGKGodineZbogZakljucavanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridNalogaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNalogaDelegate As EndOperationDelegate
        
        Private onPopulateGridNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridNaloga_StalnaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNaloga_StalnaDelegate As EndOperationDelegate
        
        Private onPopulateGridNaloga_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four ImportIzvoda_ sets, Pravila, PravilaZaServis, KnjizenjeServisom and
        ''' KnjizenjeServisom2, are independent. So are PravilaIzvoda_Snimi and PravilaIzvoda_Brisi
        ''' after them. No call here raises another's event.
        ''' </summary>
        Private onBeginImportIzvoda_PravilaDelegate As BeginOperationDelegate
        
        Private onEndImportIzvoda_PravilaDelegate As EndOperationDelegate
        
        Private onImportIzvoda_PravilaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportIzvoda_PravilaZaServisDelegate As BeginOperationDelegate
        
        Private onEndImportIzvoda_PravilaZaServisDelegate As EndOperationDelegate
        
        Private onImportIzvoda_PravilaZaServisCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportIzvoda_KnjizenjeServisomDelegate As BeginOperationDelegate
        
        Private onEndImportIzvoda_KnjizenjeServisomDelegate As EndOperationDelegate
        
        Private onImportIzvoda_KnjizenjeServisomCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportIzvoda_KnjizenjeServisom2Delegate As BeginOperationDelegate
        
        Private onEndImportIzvoda_KnjizenjeServisom2Delegate As EndOperationDelegate
        
        ''' <summary>
        ''' ImportIzvoda_KnjizenjeServisom and ImportIzvoda_KnjizenjeServisom2 differ by a trailing
        ''' digit. A search for the first also finds the second, and their events and args types
        ''' follow the same split.
        ''' </summary>
        Private onImportIzvoda_KnjizenjeServisom2CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPravilaIzvoda_SnimiDelegate As BeginOperationDelegate
        
        Private onEndPravilaIzvoda_SnimiDelegate As EndOperationDelegate
        
        Private onPravilaIzvoda_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPravilaIzvoda_BrisiDelegate As BeginOperationDelegate
        
        Private onEndPravilaIzvoda_BrisiDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' PravilaIzvoda_Snimi and PravilaIzvoda_Brisi put Pravila first, while
        ''' ImportIzvoda_Pravila puts it last. A rule list that must show a save or a delete has to
        ''' be reloaded from that call's own handler.
        ''' </summary>
        Private onPravilaIzvoda_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStalnaRekapitulacijaDelegate As BeginOperationDelegate
        
        Private onEndStalnaRekapitulacijaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' StalnaRekapitulacija and StalnaPlocice join Stalna to the rest of the name without an
        ''' underscore, unlike Stalna_ExportXML and Stalna_Izvjestaj5Polja. A search on Stalna_
        ''' misses them.
        ''' </summary>
        Private onStalnaRekapitulacijaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStalnaPlociceDelegate As BeginOperationDelegate
        
        Private onEndStalnaPlociceDelegate As EndOperationDelegate
        
        Private onStalnaPlociceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPovratNaloga_StalnaDelegate As BeginOperationDelegate
        
        Private onEndPovratNaloga_StalnaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' PovratNaloga_Stalna is separate from PopulateGridPovratNaloga_Stalna, and a search for
        ''' PovratNaloga_Stalna matches both names and both events.
        ''' </summary>
        Private onPovratNaloga_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The five Preknjizavanje_ sets are independent. Preknjizavanje_Preknjizi and
        ''' Preknjizavanje_Preknjizi_SaPorukom in particular complete through differently typed
        ''' events.
        ''' </summary>
        Private onBeginPreknjizavanje_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndPreknjizavanje_PopulateGridDelegate As EndOperationDelegate
        
        Private onPreknjizavanje_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPreknjizavanje_SnimiDelegate As BeginOperationDelegate
        
        Private onEndPreknjizavanje_SnimiDelegate As EndOperationDelegate
        
        Private onPreknjizavanje_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPreknjizavanje_BrisiDelegate As BeginOperationDelegate
        
        Private onEndPreknjizavanje_BrisiDelegate As EndOperationDelegate
        
        Private onPreknjizavanje_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPreknjizavanje_PreknjiziDelegate As BeginOperationDelegate
        
        Private onEndPreknjizavanje_PreknjiziDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Switching a screen between Preknjizavanje_Preknjizi and
        ''' Preknjizavanje_Preknjizi_SaPorukom means changing both the event name and the type of
        ''' the handler's e parameter.
        ''' </summary>
        Private onPreknjizavanje_PreknjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPreknjizavanje_Preknjizi_SaPorukomDelegate As BeginOperationDelegate
        
        Private onEndPreknjizavanje_Preknjizi_SaPorukomDelegate As EndOperationDelegate
        
        Private onPreknjizavanje_Preknjizi_SaPorukomCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStalna_Izvjestaj5PoljaDelegate As BeginOperationDelegate
        
        Private onEndStalna_Izvjestaj5PoljaDelegate As EndOperationDelegate
        
        Private onStalna_Izvjestaj5PoljaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGlavnaKnjiga_StatistikaDelegate As BeginOperationDelegate
        
        Private onEndGlavnaKnjiga_StatistikaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GlavnaKnjiga_Statistika spells GlavnaKnjiga in full rather than using the GK prefix, so
        ''' a search on GK_ misses it.
        ''' </summary>
        Private onGlavnaKnjiga_StatistikaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_ZatvaranjeRacuna is separate from the GK_Rucno_ sets that follow, and each of those
        ''' raises only its own event.
        ''' </summary>
        Private onBeginGK_ZatvaranjeRacunaDelegate As BeginOperationDelegate
        
        Private onEndGK_ZatvaranjeRacunaDelegate As EndOperationDelegate
        
        Private onGK_ZatvaranjeRacunaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_Rucno_PartneriDelegate As BeginOperationDelegate
        
        Private onEndGK_Rucno_PartneriDelegate As EndOperationDelegate
        
        Private onGK_Rucno_PartneriCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_Rucno_RacuniDelegate As BeginOperationDelegate
        
        Private onEndGK_Rucno_RacuniDelegate As EndOperationDelegate
        
        Private onGK_Rucno_RacuniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_Rucno_Uplate_VezaneDelegate As BeginOperationDelegate
        
        Private onEndGK_Rucno_Uplate_VezaneDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GK_Rucno_Uplate_Vezane and GK_Rucno_Uplate_Slobodne share the GK_Rucno_Uplate_ prefix. A
        ''' handler moved between them must change the event name and its args type together.
        ''' </summary>
        Private onGK_Rucno_Uplate_VezaneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_Rucno_Uplate_SlobodneDelegate As BeginOperationDelegate
        
        Private onEndGK_Rucno_Uplate_SlobodneDelegate As EndOperationDelegate
        
        Private onGK_Rucno_Uplate_SlobodneCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_Rucno_Update_Vezni, and GK_RazduziVezni below, are two of the eight operations whose
        ''' event carries only AsyncCompletedEventArgs.
        ''' </summary>
        Private onBeginGK_Rucno_Update_VezniDelegate As BeginOperationDelegate
        
        Private onEndGK_Rucno_Update_VezniDelegate As EndOperationDelegate
        
        Private onGK_Rucno_Update_VezniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_Rucno_SplitDelegate As BeginOperationDelegate
        
        Private onEndGK_Rucno_SplitDelegate As EndOperationDelegate
        
        Private onGK_Rucno_SplitCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_AnalizaRizikaDelegate As BeginOperationDelegate
        
        Private onEndGK_AnalizaRizikaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GK_AnalizaRizika is declared among the GK_Rucno_ sets but is not one of them. Its event
        ''' carries typed arguments.
        ''' </summary>
        Private onGK_AnalizaRizikaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_RazduziVezniDelegate As BeginOperationDelegate
        
        Private onEndGK_RazduziVezniDelegate As EndOperationDelegate
        
        Private onGK_RazduziVezniCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GK_BilansUspjeha and GK_BilansStanja are separate sets, as are the three
        ''' GK_GodisnjiObrasci_ sets after them.
        ''' </summary>
        Private onBeginGK_BilansUspjehaDelegate As BeginOperationDelegate
        
        Private onEndGK_BilansUspjehaDelegate As EndOperationDelegate
        
        Private onGK_BilansUspjehaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_BilansStanjaDelegate As BeginOperationDelegate
        
        Private onEndGK_BilansStanjaDelegate As EndOperationDelegate
        
        Private onGK_BilansStanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_GodisnjiObrasci_LoadDelegate As BeginOperationDelegate
        
        Private onEndGK_GodisnjiObrasci_LoadDelegate As EndOperationDelegate
        
        Private onGK_GodisnjiObrasci_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_GodisnjiObrasci_SnimiDelegate As BeginOperationDelegate
        
        Private onEndGK_GodisnjiObrasci_SnimiDelegate As EndOperationDelegate
        
        Private onGK_GodisnjiObrasci_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGK_GodisnjiObrasci_ExcelPripremaDelegate As BeginOperationDelegate
        
        Private onEndGK_GodisnjiObrasci_ExcelPripremaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' The three GK_GodisnjiObrasci_ sets are independent. For GK_GodisnjiObrasci_ExcelPriprema
        ''' to see what GK_GodisnjiObrasci_Snimi wrote, start it from the Snimi handler; starting
        ''' both together leaves their order to the network and the server.
        ''' </summary>
        Private onGK_GodisnjiObrasci_ExcelPripremaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKontaPartneriIzvjestajByteDelegate As BeginOperationDelegate
        
        Private onEndKontaPartneriIzvjestajByteDelegate As EndOperationDelegate
        
        Private onKontaPartneriIzvjestajByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The seven Cesije_ sets each raise their own event. Cesije_Brisi is the one whose event
        ''' carries only AsyncCompletedEventArgs.
        ''' </summary>
        Private onBeginCesije_GridDelegate As BeginOperationDelegate
        
        Private onEndCesije_GridDelegate As EndOperationDelegate
        
        Private onCesije_GridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCesije_KnjizenjeGridDelegate As BeginOperationDelegate
        
        Private onEndCesije_KnjizenjeGridDelegate As EndOperationDelegate
        
        Private onCesije_KnjizenjeGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCesije_BrisiDelegate As BeginOperationDelegate
        
        Private onEndCesije_BrisiDelegate As EndOperationDelegate
        
        Private onCesije_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCesije_SnimiDelegate As BeginOperationDelegate
        
        Private onEndCesije_SnimiDelegate As EndOperationDelegate
        
        Private onCesije_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCesije_PrintDelegate As BeginOperationDelegate
        
        Private onEndCesije_PrintDelegate As EndOperationDelegate
        
        Private onCesije_PrintCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCesije_LoadDelegate As BeginOperationDelegate
        
        Private onEndCesije_LoadDelegate As EndOperationDelegate
        
        Private onCesije_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCesije_KnjiziDelegate As BeginOperationDelegate
        
        Private onEndCesije_KnjiziDelegate As EndOperationDelegate
        
        Private onCesije_KnjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Two members of this group are spelled differently from the rest: Kompanzacije_Print and
        ''' Komponezacije_Knjizi. A search on Kompenzacije_ misses both. Kompenzacije_Brisi
        ''' completes with only AsyncCompletedEventArgs.
        ''' </summary>
        Private onBeginKompenzacije_GridDelegate As BeginOperationDelegate
        
        Private onEndKompenzacije_GridDelegate As EndOperationDelegate
        
        Private onKompenzacije_GridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompenzacije_KnjizenjeGridDelegate As BeginOperationDelegate
        
        Private onEndKompenzacije_KnjizenjeGridDelegate As EndOperationDelegate
        
        Private onKompenzacije_KnjizenjeGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompenzacije_BrisiDelegate As BeginOperationDelegate
        
        Private onEndKompenzacije_BrisiDelegate As EndOperationDelegate
        
        Private onKompenzacije_BrisiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompenzacije_LoadDelegate As BeginOperationDelegate
        
        Private onEndKompenzacije_LoadDelegate As EndOperationDelegate
        
        Private onKompenzacije_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompenzacije_PartnerRacuniDelegate As BeginOperationDelegate
        
        Private onEndKompenzacije_PartnerRacuniDelegate As EndOperationDelegate
        
        Private onKompenzacije_PartnerRacuniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompenzacije_SnimiDelegate As BeginOperationDelegate
        
        Private onEndKompenzacije_SnimiDelegate As EndOperationDelegate
        
        Private onKompenzacije_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKompanzacije_PrintDelegate As BeginOperationDelegate
        
        Private onEndKompanzacije_PrintDelegate As EndOperationDelegate
        
        Private onKompanzacije_PrintCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKomponezacije_KnjiziDelegate As BeginOperationDelegate
        
        Private onEndKomponezacije_KnjiziDelegate As EndOperationDelegate
        
        Private onKomponezacije_KnjiziCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three Report_ sets for the Blagajna reports are independent, each with its own
        ''' event.
        ''' </summary>
        Private onBeginReport_BlagajnickiIzvjestajDelegate As BeginOperationDelegate
        
        Private onEndReport_BlagajnickiIzvjestajDelegate As EndOperationDelegate
        
        Private onReport_BlagajnickiIzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_BlagajnickiIzvjestajPeriodDelegate As BeginOperationDelegate
        
        Private onEndReport_BlagajnickiIzvjestajPeriodDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Report_BlagajnickiIzvjestaj is a prefix of Report_BlagajnickiIzvjestajPeriod, so a
        ''' search for the shorter name also lands on the Period set. Report_NalogBlagajniIzvjestaj
        ''' spells Blagajni, which neither search matches.
        ''' </summary>
        Private onReport_BlagajnickiIzvjestajPeriodCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_NalogBlagajniIzvjestajDelegate As BeginOperationDelegate
        
        Private onEndReport_NalogBlagajniIzvjestajDelegate As EndOperationDelegate
        
        Private onReport_NalogBlagajniIzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Obrt_ sets EPO, KPR, KP and PLDI are separate from Obrt_PopulateGrid and Obrt_Update
        ''' near the top, and each raises its own event.
        ''' </summary>
        Private onBeginObrt_EPODelegate As BeginOperationDelegate
        
        Private onEndObrt_EPODelegate As EndOperationDelegate
        
        Private onObrt_EPOCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginObrt_KPRDelegate As BeginOperationDelegate
        
        Private onEndObrt_KPRDelegate As EndOperationDelegate
        
        Private onObrt_KPRCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginObrt_KPDelegate As BeginOperationDelegate
        
        Private onEndObrt_KPDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Obrt_KP is a prefix of Obrt_KPR, so a search for Obrt_KP lands on both sets and both
        ''' events.
        ''' </summary>
        Private onObrt_KPCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginObrt_PLDIDelegate As BeginOperationDelegate
        
        Private onEndObrt_PLDIDelegate As EndOperationDelegate
        
        Private onObrt_PLDICompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The seven KI_ sets each raise their own event. KI_Delete, unlike Cesije_Brisi and
        ''' Kompenzacije_Brisi, has its own event-args type.
        ''' </summary>
        Private onBeginKI_GridDelegate As BeginOperationDelegate
        
        Private onEndKI_GridDelegate As EndOperationDelegate
        
        Private onKI_GridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKI_LoadDelegate As BeginOperationDelegate
        
        Private onEndKI_LoadDelegate As EndOperationDelegate
        
        Private onKI_LoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKI_SaveDelegate As BeginOperationDelegate
        
        Private onEndKI_SaveDelegate As EndOperationDelegate
        
        Private onKI_SaveCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKI_DeleteDelegate As BeginOperationDelegate
        
        Private onEndKI_DeleteDelegate As EndOperationDelegate
        
        Private onKI_DeleteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKI_PrintDelegate As BeginOperationDelegate
        
        Private onEndKI_PrintDelegate As EndOperationDelegate
        
        Private onKI_PrintCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKI_Print_IzvjestajDelegate As BeginOperationDelegate
        
        Private onEndKI_Print_IzvjestajDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' KI_Print is a prefix of KI_Print_Izvjestaj and KI_Print_Usporedba. The three complete
        ''' through three events, and a search for KI_PrintCompleted finds only the first.
        ''' </summary>
        Private onKI_Print_IzvjestajCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKI_Print_UsporedbaDelegate As BeginOperationDelegate
        
        Private onEndKI_Print_UsporedbaDelegate As EndOperationDelegate
        
        Private onKI_Print_UsporedbaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GKNalog_ExportXML, GKNalog_ImportXML and GKNalog_ImportXML_ProvjeraPostojanja are
        ''' separate from Stalna_ExportXML near the top and from KI_Export. Each raises only its own
        ''' event.
        ''' </summary>
        Private onBeginGKNalog_ExportXMLDelegate As BeginOperationDelegate
        
        Private onEndGKNalog_ExportXMLDelegate As EndOperationDelegate
        
        Private onGKNalog_ExportXMLCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKI_ExportDelegate As BeginOperationDelegate
        
        Private onEndKI_ExportDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' KI_Export is declared between the GKNalog_ sets but belongs to the KI_ group by name.
        ''' Its outcome arrives only on KI_ExportCompleted.
        ''' </summary>
        Private onKI_ExportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKNalog_ImportXMLDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' When a reply cannot be read into the operation's outputs, the failure shows up as the
        ''' end delegate runs. It too reaches the handler in Error rather than the code that started
        ''' GKNalog_ImportXML.
        ''' </summary>
        Private onEndGKNalog_ImportXMLDelegate As EndOperationDelegate
        
        Private onGKNalog_ImportXMLCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginGKNalog_ImportXML_ProvjeraPostojanjaDelegate As BeginOperationDelegate
        
        Private onEndGKNalog_ImportXML_ProvjeraPostojanjaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' GKNalog_ImportXML is a prefix of GKNalog_ImportXML_ProvjeraPostojanja, so a search for
        ''' the shorter name also finds the check. The two report through separate events.
        ''' </summary>
        Private onGKNalog_ImportXML_ProvjeraPostojanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every event here uses the default Visual Basic event implementation. RaiseEvent with no
        ''' handler attached does nothing. Handlers run in the order they were added, and a handler
        ''' that throws stops the ones after it. One event serves every call of its operation on
        ''' this client. A handler added for one call therefore also runs for any other call of the
        ''' same operation still in flight. Each AddHandler without a matching RemoveHandler makes
        ''' the handler run once more on every later completion. When calls overlap, pass a
        ''' userState and compare it with e.UserState.
        ''' </summary>
        Public Event SS_INV_KnjiziCompleted As EventHandler(Of SS_INV_KnjiziCompletedEventArgs)

        ''' <summary>
        ''' SS_INV_VratiCompleted and SS_INV_KnjiziCompleted are separate events. A screen that can
        ''' start either must handle both to learn when its work is done.
        ''' </summary>
        Public Event SS_INV_VratiCompleted As EventHandler(Of SS_INV_VratiCompletedEventArgs)

        ''' <summary>
        ''' When a field is declared WithEvents and its handler uses a Handles clause, the handler
        ''' follows whatever object that field holds. Assigning a new CloudGKClient to the field
        ''' moves the handler to the new object. AddHandler on another variable stays with the
        ''' object it was given.
        ''' </summary>
        Public Event UF_SnimiCompleted As EventHandler(Of UF_SnimiCompletedEventArgs)

        Public Event UF_BrisiCompleted As EventHandler(Of UF_BrisiCompletedEventArgs)

        ''' <summary>
        ''' An exception thrown by a handler does not reach the code that started UF_Load, which has
        ''' moved on by the time the handler runs.
        ''' </summary>
        Public Event UF_LoadCompleted As EventHandler(Of UF_LoadCompletedEventArgs)

        Public Event UF_PovratNalogaGridCompleted As EventHandler(Of UF_PovratNalogaGridCompletedEventArgs)

        ''' <summary>
        ''' AddHandler and RemoveHandler can be called on any thread. The handlers themselves run on
        ''' the thread chosen when each call started, not on the thread that attached them.
        ''' </summary>
        Public Event UF_KontoPretPorez_SnimiCompleted As EventHandler(Of UF_KontoPretPorez_SnimiCompletedEventArgs)

        Public Event UF_KontoPretPorez_LoadCompleted As EventHandler(Of UF_KontoPretPorez_LoadCompletedEventArgs)

        Public Event GK_PromjeniDatumNalogaDokumentaPSCompleted As EventHandler(Of GK_PromjeniDatumNalogaDokumentaPSCompletedEventArgs)

        Public Event Stalna_ExportXMLCompleted As EventHandler(Of Stalna_ExportXMLCompletedEventArgs)

        Public Event GK_IOS_IzvjestajSlanjaEmailaCompleted As EventHandler(Of GK_IOS_IzvjestajSlanjaEmailaCompletedEventArgs)

        Public Event GK_SS_PocStanje_ByteCompleted As EventHandler(Of GK_SS_PocStanje_ByteCompletedEventArgs)

        Public Event GK_SaldoKupcaZaFakturuCompleted As EventHandler(Of GK_SaldoKupcaZaFakturuCompletedEventArgs)

        Public Event KarticeIzvjestajBrziByteCompleted As EventHandler(Of KarticeIzvjestajBrziByteCompletedEventArgs)

        Public Event KarticeIzvjestajBrziByteExtCompleted As EventHandler(Of KarticeIzvjestajBrziByteExtCompletedEventArgs)

        Public Event KarticeIzvjestajBrziPrometByteCompleted As EventHandler(Of KarticeIzvjestajBrziPrometByteCompletedEventArgs)

        Public Event GK_GotovinskiTokoviCompleted As EventHandler(Of GK_GotovinskiTokoviCompletedEventArgs)

        Public Event GK_GotovinskiIndirektnaCompleted As EventHandler(Of GK_GotovinskiIndirektnaCompletedEventArgs)

        Public Event KUF_KIF_UsporediGKCompleted As EventHandler(Of KUF_KIF_UsporediGKCompletedEventArgs)

        Public Event ProvjereKnjizenjaCompleted As EventHandler(Of ProvjereKnjizenjaCompletedEventArgs)

        Public Event Budzet_ReportCompleted As EventHandler(Of Budzet_ReportCompletedEventArgs)

        ''' <summary>
        ''' Two CloudGKClient objects each hold their own channel and their own events. A handler
        ''' attached on one hears nothing from calls made on the other.
        ''' </summary>
        Public Event Budzet_Report2Completed As EventHandler(Of Budzet_Report2CompletedEventArgs)

        Public Event Galrania_1Completed As EventHandler(Of Galrania_1CompletedEventArgs)

        Public Event Galrania_2Completed As EventHandler(Of Galrania_2CompletedEventArgs)

        Public Event Galrania_3Completed As EventHandler(Of Galrania_3CompletedEventArgs)

        ''' <summary>
        ''' Like seven other events here, this one carries only AsyncCompletedEventArgs: Error,
        ''' Cancelled and UserState, with no result. Reading it raises nothing on failure, so a
        ''' handler that does not test e.Error lets a failed call pass as a success.
        ''' </summary>
        Public Event Galrania_Update_VirmanCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        ''' <summary>
        ''' Removing a handler before the answer arrives only means that this handler does not see
        ''' the answer. The request itself still runs to its end on the server.
        ''' </summary>
        Public Event SS_StorniranjeNalogaCompleted As EventHandler(Of SS_StorniranjeNalogaCompletedEventArgs)

        ''' <summary>
        ''' A handler here must not report its own failure through LogEvent. On a client that can no
        ''' longer reach the service, each such report fails in turn and raises this event again.
        ''' </summary>
        Public Event LogEventCompleted As EventHandler(Of LogEventCompletedEventArgs)

        Public Event Zatvaranje_SplitUplataCompleted As EventHandler(Of Zatvaranje_SplitUplataCompletedEventArgs)

        Public Event GKPrometNalogaCompleted As EventHandler(Of GKPrometNalogaCompletedEventArgs)

        Public Event ProvjereKnjizenja_RM_GKCompleted As EventHandler(Of ProvjereKnjizenja_RM_GKCompletedEventArgs)

        Public Event GK_KompenzacijskiNalogCompleted As EventHandler(Of GK_KompenzacijskiNalogCompletedEventArgs)

        Public Event GKNalozi_ImportExcelCompleted As EventHandler(Of GKNalozi_ImportExcelCompletedEventArgs)

        Public Event Partner_ProsjecniDaniKasnjenjaCompleted As EventHandler(Of Partner_ProsjecniDaniKasnjenjaCompletedEventArgs)

        Public Event Import_OperaCompleted As EventHandler(Of Import_OperaCompletedEventArgs)

        Public Event GK_SS_PocStanje_Byte_ObrJedCompleted As EventHandler(Of GK_SS_PocStanje_Byte_ObrJedCompletedEventArgs)

        ''' <summary>
        ''' This event also carries only AsyncCompletedEventArgs. Check e.Error before treating the
        ''' call as done.
        ''' </summary>
        Public Event OmoguciWebLinkNalogCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event Obrt_PopulateGridCompleted As EventHandler(Of Obrt_PopulateGridCompletedEventArgs)

        Public Event Obrt_UpdateCompleted As EventHandler(Of Obrt_UpdateCompletedEventArgs)

        Public Event Blagajna_NextUICompleted As EventHandler(Of Blagajna_NextUICompletedEventArgs)

        Public Event Budzet_Report2ACompleted As EventHandler(Of Budzet_Report2ACompletedEventArgs)

        Public Event ZbirniNalogCompleted As EventHandler(Of ZbirniNalogCompletedEventArgs)

        Public Event LansaTo_Pravila_PopulateDTPCompleted As EventHandler(Of LansaTo_Pravila_PopulateDTPCompletedEventArgs)

        Public Event LansaTo_Pravila_PopulateGRIDCompleted As EventHandler(Of LansaTo_Pravila_PopulateGRIDCompletedEventArgs)

        Public Event LansaTo_Pravila_SnimiCompleted As EventHandler(Of LansaTo_Pravila_SnimiCompletedEventArgs)

        Public Event LansaTo_SnimiCompleted As EventHandler(Of LansaTo_SnimiCompletedEventArgs)

        Public Event GK_SnimiPoShemiBatchCompleted As EventHandler(Of GK_SnimiPoShemiBatchCompletedEventArgs)

        Public Event ProjeniObrJedUTekucuCompleted As EventHandler(Of ProjeniObrJedUTekucuCompletedEventArgs)

        Public Event BudgetIzvrsenjeReportCompleted As EventHandler(Of BudgetIzvrsenjeReportCompletedEventArgs)

        Public Event PreracunajPoKoeficijentuCompleted As EventHandler(Of PreracunajPoKoeficijentuCompletedEventArgs)

        Public Event SS_Posto_PopulateGRIDCompleted As EventHandler(Of SS_Posto_PopulateGRIDCompletedEventArgs)

        Public Event Galrania_PayrollCompleted As EventHandler(Of Galrania_PayrollCompletedEventArgs)

        Public Event Kamate_PopulateGRIDCompleted As EventHandler(Of Kamate_PopulateGRIDCompletedEventArgs)

        Public Event GKNalozi_ImportXLSXCompleted As EventHandler(Of GKNalozi_ImportXLSXCompletedEventArgs)

        Public Event DaLiJeVecKnjizenDokumentCompleted As EventHandler(Of DaLiJeVecKnjizenDokumentCompletedEventArgs)

        Public Event GKRasporedTroskovaCompleted As EventHandler(Of GKRasporedTroskovaCompletedEventArgs)

        Public Event GKRasporedTroskova_NalogCompleted As EventHandler(Of GKRasporedTroskova_NalogCompletedEventArgs)

        Public Event BilansKupacaReportCompleted As EventHandler(Of BilansKupacaReportCompletedEventArgs)

        Public Event AVR_PopulateGRIDCompleted As EventHandler(Of AVR_PopulateGRIDCompletedEventArgs)

        Public Event AVR_KnjiziCompleted As EventHandler(Of AVR_KnjiziCompletedEventArgs)

        Public Event AVR_RazduziCompleted As EventHandler(Of AVR_RazduziCompletedEventArgs)

        Public Event PopulateGridKontaPoNaloguCompleted As EventHandler(Of PopulateGridKontaPoNaloguCompletedEventArgs)

        Public Event ZbirniNalogOpcijeCompleted As EventHandler(Of ZbirniNalogOpcijeCompletedEventArgs)

        Public Event KompenzacijeWizard_GRIDCompleted As EventHandler(Of KompenzacijeWizard_GRIDCompletedEventArgs)

        Public Event KompenzacijeWizard_SnimiCompleted As EventHandler(Of KompenzacijeWizard_SnimiCompletedEventArgs)

        Public Event PopulateCBOGodinaSSInventuraCompleted As EventHandler(Of PopulateCBOGodinaSSInventuraCompletedEventArgs)

        Public Event PopulateGRIDZagSSInventuraCompleted As EventHandler(Of PopulateGRIDZagSSInventuraCompletedEventArgs)

        Public Event PopulateGRIDStaSSInventuraCompleted As EventHandler(Of PopulateGRIDStaSSInventuraCompletedEventArgs)

        ''' <summary>
        ''' When a screen switches DospPotDok variants by an option, detach the handler from the old
        ''' variant's event before attaching to the new one. Otherwise a late answer from the old
        ''' variant still reaches a handler that no longer expects it.
        ''' </summary>
        Public Event DospPotDokCompleted As EventHandler(Of DospPotDokCompletedEventArgs)

        Public Event DospPotDok_MultiPartnerCompleted As EventHandler(Of DospPotDok_MultiPartnerCompletedEventArgs)

        Public Event PopulateGRIDSSInventuraIzPomDokCompleted As EventHandler(Of PopulateGRIDSSInventuraIzPomDokCompletedEventArgs)

        Public Event SSInventuraIzPomDokCompleted As EventHandler(Of SSInventuraIzPomDokCompletedEventArgs)

        Public Event DospPotDok_NeHronoloskiCompleted As EventHandler(Of DospPotDok_NeHronoloskiCompletedEventArgs)

        Public Event DospPotDok_MultiPartner_NeHronoloskiCompleted As EventHandler(Of DospPotDok_MultiPartner_NeHronoloskiCompletedEventArgs)

        Public Event GKM_ZamjeniStraneCompleted As EventHandler(Of GKM_ZamjeniStraneCompletedEventArgs)

        Public Event Kompenzacija_NapomenaCompleted As EventHandler(Of Kompenzacija_NapomenaCompletedEventArgs)

        Public Event ProvjereKnjizenja_RM_GK2Completed As EventHandler(Of ProvjereKnjizenja_RM_GK2CompletedEventArgs)

        Public Event TRIMCompleted As EventHandler(Of TRIMCompletedEventArgs)

        Public Event JIB_PIBCompleted As EventHandler(Of JIB_PIBCompletedEventArgs)

        Public Event UlazneFakture_Copy_PasteCompleted As EventHandler(Of UlazneFakture_Copy_PasteCompletedEventArgs)

        Public Event UlazneFakture_GetStavkePartneraCompleted As EventHandler(Of UlazneFakture_GetStavkePartneraCompletedEventArgs)

        Public Event Sitna_Saldokonta_PopulateDGCompleted As EventHandler(Of Sitna_Saldokonta_PopulateDGCompletedEventArgs)

        Public Event Sitna_Saldokonta_KreirajCompleted As EventHandler(Of Sitna_Saldokonta_KreirajCompletedEventArgs)

        Public Event ProvjereKnjizenja_RM_GK3Completed As EventHandler(Of ProvjereKnjizenja_RM_GK3CompletedEventArgs)

        Public Event Elektronski_KUFKIFCompleted As EventHandler(Of Elektronski_KUFKIFCompletedEventArgs)

        Public Event PopulateGridPlociceSQLCompleted As EventHandler(Of PopulateGridPlociceSQLCompletedEventArgs)

        Public Event GK_Rucno_AutoCompleted As EventHandler(Of GK_Rucno_AutoCompletedEventArgs)

        Public Event GKKUFKIFPromjenaTDCompleted As EventHandler(Of GKKUFKIFPromjenaTDCompletedEventArgs)

        Public Event GKKUFKIFPromjenaDPDVCompleted As EventHandler(Of GKKUFKIFPromjenaDPDVCompletedEventArgs)

        Public Event GKKUFKIFRefreshTDCompleted As EventHandler(Of GKKUFKIFRefreshTDCompletedEventArgs)

        Public Event SaldiranjePDVCompleted As EventHandler(Of SaldiranjePDVCompletedEventArgs)

        Public Event GKKUFKIFPromjenaTarabaCompleted As EventHandler(Of GKKUFKIFPromjenaTarabaCompletedEventArgs)

        Public Event GKPromjenaBrojaNalogaCompleted As EventHandler(Of GKPromjenaBrojaNalogaCompletedEventArgs)

        Public Event GKPrometSvegaCompleted As EventHandler(Of GKPrometSvegaCompletedEventArgs)

        Public Event GKKarticeDetaljiKnjizenjaCompleted As EventHandler(Of GKKarticeDetaljiKnjizenjaCompletedEventArgs)

        Public Event GKKarticeIzvjestajObrJedCompleted As EventHandler(Of GKKarticeIzvjestajObrJedCompletedEventArgs)

        Public Event KarticeIzvjestajiBrziCompleted As EventHandler(Of KarticeIzvjestajiBrziCompletedEventArgs)

        Public Event KarticeIzvjestajBrziCrnaListaCompleted As EventHandler(Of KarticeIzvjestajBrziCrnaListaCompletedEventArgs)

        Public Event PopulateTreeListViewCompleted As EventHandler(Of PopulateTreeListViewCompletedEventArgs)

        Public Event PopulateTreeListView_ByteCompleted As EventHandler(Of PopulateTreeListView_ByteCompletedEventArgs)

        ''' <summary>
        ''' Calls to one operation can answer out of order, so an older PopulateGrid answer can
        ''' arrive after a newer one. Passing an increasing number as userState and ignoring answers
        ''' below the last one shown keeps the grid at the newest data. For example, with calls
        ''' tagged 7 and 8, if 8 arrives first, 7 is dropped when it arrives.
        ''' </summary>
        Public Event PopulateGridCompleted As EventHandler(Of PopulateGridCompletedEventArgs)

        Public Event SnimiStavkuCompleted As EventHandler(Of SnimiStavkuCompletedEventArgs)

        Public Event BrisiStavkuCompleted As EventHandler(Of BrisiStavkuCompletedEventArgs)

        Public Event RazmjenaGKCompleted As EventHandler(Of RazmjenaGKCompletedEventArgs)

        Public Event RazmjenaSSCompleted As EventHandler(Of RazmjenaSSCompletedEventArgs)

        Public Event RazmjenaRMCompleted As EventHandler(Of RazmjenaRMCompletedEventArgs)

        Public Event BrisiNalogCompleted As EventHandler(Of BrisiNalogCompletedEventArgs)

        Public Event SpajanjeStavkiCompleted As EventHandler(Of SpajanjeStavkiCompletedEventArgs)

        Public Event PopulateGridPovratNalogaCompleted As EventHandler(Of PopulateGridPovratNalogaCompletedEventArgs)

        Public Event PopulateGridPovratNaloga_StalnaCompleted As EventHandler(Of PopulateGridPovratNaloga_StalnaCompletedEventArgs)

        Public Event BrisiShemuKnjizenjaCompleted As EventHandler(Of BrisiShemuKnjizenjaCompletedEventArgs)

        Public Event SnimiShemuKnjizenjaCompleted As EventHandler(Of SnimiShemuKnjizenjaCompletedEventArgs)

        Public Event GetNalogDatumCompleted As EventHandler(Of GetNalogDatumCompletedEventArgs)

        Public Event GetZadnjiNalogCompleted As EventHandler(Of GetZadnjiNalogCompletedEventArgs)

        Public Event LoadStavkuCompleted As EventHandler(Of LoadStavkuCompletedEventArgs)

        Public Event ProvjeraDatumaNalogaCompleted As EventHandler(Of ProvjeraDatumaNalogaCompletedEventArgs)

        Public Event PromjeniDatumNalogaCompleted As EventHandler(Of PromjeniDatumNalogaCompletedEventArgs)

        Public Event PrethodniSaldoBlagajneCompleted As EventHandler(Of PrethodniSaldoBlagajneCompletedEventArgs)

        Public Event UpdateFlagRashodCompleted As EventHandler(Of UpdateFlagRashodCompletedEventArgs)

        Public Event GetNalogDatum_StalnaCompleted As EventHandler(Of GetNalogDatum_StalnaCompletedEventArgs)

        Public Event GetZadnjiNalog_StalnaCompleted As EventHandler(Of GetZadnjiNalog_StalnaCompletedEventArgs)

        Public Event ProvjeraDatumaNaloga_StalnaCompleted As EventHandler(Of ProvjeraDatumaNaloga_StalnaCompletedEventArgs)

        Public Event PromjeniDatumNaloga_StalnaCompleted As EventHandler(Of PromjeniDatumNaloga_StalnaCompletedEventArgs)

        Public Event LoadStavku_StalnaCompleted As EventHandler(Of LoadStavku_StalnaCompletedEventArgs)

        Public Event SnimiStavku_StalnaCompleted As EventHandler(Of SnimiStavku_StalnaCompletedEventArgs)

        Public Event PopulateGrid_StalnaCompleted As EventHandler(Of PopulateGrid_StalnaCompletedEventArgs)

        Public Event PopulateGrid_Stalna_KnjizenjeCompleted As EventHandler(Of PopulateGrid_Stalna_KnjizenjeCompletedEventArgs)

        Public Event Knjizi_StalnaCompleted As EventHandler(Of Knjizi_StalnaCompletedEventArgs)

        Public Event PopulateTreeListView_StalnaCompleted As EventHandler(Of PopulateTreeListView_StalnaCompletedEventArgs)

        Public Event BrisiNalog_StalnaCompleted As EventHandler(Of BrisiNalog_StalnaCompletedEventArgs)

        Public Event BrisiStavku_StalnaCompleted As EventHandler(Of BrisiStavku_StalnaCompletedEventArgs)

        ''' <summary>
        ''' If the form that attached this handler is closed while Knjizi is in flight, the handler
        ''' still runs when the answer arrives, because the client still refers to it. Controls
        ''' already disposed may then throw when touched, and the client keeps the form reachable
        ''' until RemoveHandler runs.
        ''' </summary>
        Public Event KnjiziCompleted As EventHandler(Of KnjiziCompletedEventArgs)

        Public Event DaliVecPostojiOvajNalogCompleted As EventHandler(Of DaliVecPostojiOvajNalogCompletedEventArgs)

        Public Event KUFKIF_StandardCompleted As EventHandler(Of KUFKIF_StandardCompletedEventArgs)

        Public Event KIF_ProsireniCompleted As EventHandler(Of KIF_ProsireniCompletedEventArgs)

        Public Event DPDVObrazacCompleted As EventHandler(Of DPDVObrazacCompletedEventArgs)

        Public Event PDVObrazacCompleted As EventHandler(Of PDVObrazacCompletedEventArgs)

        Public Event ZakljucnaKnjizenjaCompleted As EventHandler(Of ZakljucnaKnjizenjaCompletedEventArgs)

        Public Event PopulateGW_Stalna_ServisiCompleted As EventHandler(Of PopulateGW_Stalna_ServisiCompletedEventArgs)

        Public Event Amortizacija_StalnaCompleted As EventHandler(Of Amortizacija_StalnaCompletedEventArgs)

        Public Event AmortizacijaDnevna_StalnaCompleted As EventHandler(Of AmortizacijaDnevna_StalnaCompletedEventArgs)

        Public Event Rashod_StalnaCompleted As EventHandler(Of Rashod_StalnaCompletedEventArgs)

        Public Event BrutoBilansReportCompleted As EventHandler(Of BrutoBilansReportCompletedEventArgs)

        Public Event BrutoBilansReport_SuperAnalitikaCompleted As EventHandler(Of BrutoBilansReport_SuperAnalitikaCompletedEventArgs)

        Public Event KUFKIF_PopulateGWCompleted As EventHandler(Of KUFKIF_PopulateGWCompletedEventArgs)

        Public Event KUFKIF_PopulateGW_ByteCompleted As EventHandler(Of KUFKIF_PopulateGW_ByteCompletedEventArgs)

        Public Event KUFKIF_LoadCompleted As EventHandler(Of KUFKIF_LoadCompletedEventArgs)

        Public Event KUFKIF_SnimiCompleted As EventHandler(Of KUFKIF_SnimiCompletedEventArgs)

        Public Event GK_SS_NaloziReport_ByteCompleted As EventHandler(Of GK_SS_NaloziReport_ByteCompletedEventArgs)

        ''' <summary>
        ''' This event carries only AsyncCompletedEventArgs, so success is known only from e.Error
        ''' being Nothing.
        ''' </summary>
        Public Event PromjenaDatumaNaDijeluNalogaCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event PopulateCBOGodinaCompleted As EventHandler(Of PopulateCBOGodinaCompletedEventArgs)

        Public Event PopulateCBOGodinaSSCompleted As EventHandler(Of PopulateCBOGodinaSSCompletedEventArgs)

        Public Event GKGodineProknjizeneCompleted As EventHandler(Of GKGodineProknjizeneCompletedEventArgs)

        Public Event GKGodineZbogZakljucavanjaCompleted As EventHandler(Of GKGodineZbogZakljucavanjaCompletedEventArgs)

        Public Event PopulateGridNalogaCompleted As EventHandler(Of PopulateGridNalogaCompletedEventArgs)

        Public Event PopulateGridNaloga_StalnaCompleted As EventHandler(Of PopulateGridNaloga_StalnaCompletedEventArgs)

        Public Event ImportIzvoda_PravilaCompleted As EventHandler(Of ImportIzvoda_PravilaCompletedEventArgs)

        Public Event ImportIzvoda_PravilaZaServisCompleted As EventHandler(Of ImportIzvoda_PravilaZaServisCompletedEventArgs)

        Public Event ImportIzvoda_KnjizenjeServisomCompleted As EventHandler(Of ImportIzvoda_KnjizenjeServisomCompletedEventArgs)

        Public Event ImportIzvoda_KnjizenjeServisom2Completed As EventHandler(Of ImportIzvoda_KnjizenjeServisom2CompletedEventArgs)

        Public Event PravilaIzvoda_SnimiCompleted As EventHandler(Of PravilaIzvoda_SnimiCompletedEventArgs)

        Public Event PravilaIzvoda_BrisiCompleted As EventHandler(Of PravilaIzvoda_BrisiCompletedEventArgs)

        Public Event StalnaRekapitulacijaCompleted As EventHandler(Of StalnaRekapitulacijaCompletedEventArgs)

        Public Event StalnaPlociceCompleted As EventHandler(Of StalnaPlociceCompletedEventArgs)

        Public Event PovratNaloga_StalnaCompleted As EventHandler(Of PovratNaloga_StalnaCompletedEventArgs)

        Public Event Preknjizavanje_PopulateGridCompleted As EventHandler(Of Preknjizavanje_PopulateGridCompletedEventArgs)

        Public Event Preknjizavanje_SnimiCompleted As EventHandler(Of Preknjizavanje_SnimiCompletedEventArgs)

        Public Event Preknjizavanje_BrisiCompleted As EventHandler(Of Preknjizavanje_BrisiCompletedEventArgs)

        ''' <summary>
        ''' Preknjizavanje_Preknjizi completes with only AsyncCompletedEventArgs. Among the two
        ''' Preknjizavanje_Preknjizi sets, only the SaPorukom event uses a type beyond it.
        ''' </summary>
        Public Event Preknjizavanje_PreknjiziCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event Preknjizavanje_Preknjizi_SaPorukomCompleted As EventHandler(Of Preknjizavanje_Preknjizi_SaPorukomCompletedEventArgs)

        Public Event Stalna_Izvjestaj5PoljaCompleted As EventHandler(Of Stalna_Izvjestaj5PoljaCompletedEventArgs)

        Public Event GlavnaKnjiga_StatistikaCompleted As EventHandler(Of GlavnaKnjiga_StatistikaCompletedEventArgs)

        Public Event GK_ZatvaranjeRacunaCompleted As EventHandler(Of GK_ZatvaranjeRacunaCompletedEventArgs)

        Public Event GK_Rucno_PartneriCompleted As EventHandler(Of GK_Rucno_PartneriCompletedEventArgs)

        Public Event GK_Rucno_RacuniCompleted As EventHandler(Of GK_Rucno_RacuniCompletedEventArgs)

        Public Event GK_Rucno_Uplate_VezaneCompleted As EventHandler(Of GK_Rucno_Uplate_VezaneCompletedEventArgs)

        Public Event GK_Rucno_Uplate_SlobodneCompleted As EventHandler(Of GK_Rucno_Uplate_SlobodneCompletedEventArgs)

        ''' <summary>
        ''' This event carries only AsyncCompletedEventArgs. Test e.Error, since no result property
        ''' exists to raise the failure.
        ''' </summary>
        Public Event GK_Rucno_Update_VezniCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event GK_Rucno_SplitCompleted As EventHandler(Of GK_Rucno_SplitCompletedEventArgs)

        Public Event GK_AnalizaRizikaCompleted As EventHandler(Of GK_AnalizaRizikaCompletedEventArgs)

        ''' <summary>
        ''' This event carries only AsyncCompletedEventArgs. Test e.Error before refreshing anything
        ''' that depends on this call.
        ''' </summary>
        Public Event GK_RazduziVezniCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event GK_BilansUspjehaCompleted As EventHandler(Of GK_BilansUspjehaCompletedEventArgs)

        Public Event GK_BilansStanjaCompleted As EventHandler(Of GK_BilansStanjaCompletedEventArgs)

        Public Event GK_GodisnjiObrasci_LoadCompleted As EventHandler(Of GK_GodisnjiObrasci_LoadCompletedEventArgs)

        Public Event GK_GodisnjiObrasci_SnimiCompleted As EventHandler(Of GK_GodisnjiObrasci_SnimiCompletedEventArgs)

        Public Event GK_GodisnjiObrasci_ExcelPripremaCompleted As EventHandler(Of GK_GodisnjiObrasci_ExcelPripremaCompletedEventArgs)

        Public Event KontaPartneriIzvjestajByteCompleted As EventHandler(Of KontaPartneriIzvjestajByteCompletedEventArgs)

        Public Event Cesije_GridCompleted As EventHandler(Of Cesije_GridCompletedEventArgs)

        Public Event Cesije_KnjizenjeGridCompleted As EventHandler(Of Cesije_KnjizenjeGridCompletedEventArgs)

        ''' <summary>
        ''' Cesije_BrisiCompleted carries only AsyncCompletedEventArgs. A failed delete shows up
        ''' only in e.Error.
        ''' </summary>
        Public Event Cesije_BrisiCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event Cesije_SnimiCompleted As EventHandler(Of Cesije_SnimiCompletedEventArgs)

        Public Event Cesije_PrintCompleted As EventHandler(Of Cesije_PrintCompletedEventArgs)

        Public Event Cesije_LoadCompleted As EventHandler(Of Cesije_LoadCompletedEventArgs)

        Public Event Cesije_KnjiziCompleted As EventHandler(Of Cesije_KnjiziCompletedEventArgs)

        Public Event Kompenzacije_GridCompleted As EventHandler(Of Kompenzacije_GridCompletedEventArgs)

        Public Event Kompenzacije_KnjizenjeGridCompleted As EventHandler(Of Kompenzacije_KnjizenjeGridCompletedEventArgs)

        ''' <summary>
        ''' Kompenzacije_BrisiCompleted carries only AsyncCompletedEventArgs. A failed delete shows
        ''' up only in e.Error.
        ''' </summary>
        Public Event Kompenzacije_BrisiCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event Kompenzacije_LoadCompleted As EventHandler(Of Kompenzacije_LoadCompletedEventArgs)

        Public Event Kompenzacije_PartnerRacuniCompleted As EventHandler(Of Kompenzacije_PartnerRacuniCompletedEventArgs)

        Public Event Kompenzacije_SnimiCompleted As EventHandler(Of Kompenzacije_SnimiCompletedEventArgs)

        Public Event Kompanzacije_PrintCompleted As EventHandler(Of Kompanzacije_PrintCompletedEventArgs)

        Public Event Komponezacije_KnjiziCompleted As EventHandler(Of Komponezacije_KnjiziCompletedEventArgs)

        Public Event Report_BlagajnickiIzvjestajCompleted As EventHandler(Of Report_BlagajnickiIzvjestajCompletedEventArgs)

        Public Event Report_BlagajnickiIzvjestajPeriodCompleted As EventHandler(Of Report_BlagajnickiIzvjestajPeriodCompletedEventArgs)

        Public Event Report_NalogBlagajniIzvjestajCompleted As EventHandler(Of Report_NalogBlagajniIzvjestajCompletedEventArgs)

        Public Event Obrt_EPOCompleted As EventHandler(Of Obrt_EPOCompletedEventArgs)

        Public Event Obrt_KPRCompleted As EventHandler(Of Obrt_KPRCompletedEventArgs)

        Public Event Obrt_KPCompleted As EventHandler(Of Obrt_KPCompletedEventArgs)

        Public Event Obrt_PLDICompleted As EventHandler(Of Obrt_PLDICompletedEventArgs)

        Public Event KI_GridCompleted As EventHandler(Of KI_GridCompletedEventArgs)

        Public Event KI_LoadCompleted As EventHandler(Of KI_LoadCompletedEventArgs)

        Public Event KI_SaveCompleted As EventHandler(Of KI_SaveCompletedEventArgs)

        Public Event KI_DeleteCompleted As EventHandler(Of KI_DeleteCompletedEventArgs)

        Public Event KI_PrintCompleted As EventHandler(Of KI_PrintCompletedEventArgs)

        Public Event KI_Print_IzvjestajCompleted As EventHandler(Of KI_Print_IzvjestajCompletedEventArgs)

        Public Event KI_Print_UsporedbaCompleted As EventHandler(Of KI_Print_UsporedbaCompletedEventArgs)

        Public Event GKNalog_ExportXMLCompleted As EventHandler(Of GKNalog_ExportXMLCompletedEventArgs)

        Public Event KI_ExportCompleted As EventHandler(Of KI_ExportCompletedEventArgs)

        ''' <summary>
        ''' A screen that runs the existence check and then the import must handle
        ''' GKNalog_ImportXML_ProvjeraPostojanjaCompleted and this event in turn. The import should
        ''' be started from the check's handler, because nothing here makes the import wait for the
        ''' check.
        ''' </summary>
        Public Event GKNalog_ImportXMLCompleted As EventHandler(Of GKNalog_ImportXMLCompletedEventArgs)

        Public Event GKNalog_ImportXML_ProvjeraPostojanjaCompleted As EventHandler(Of GKNalog_ImportXML_ProvjeraPostojanjaCompletedEventArgs)

    End Class

End Namespace
