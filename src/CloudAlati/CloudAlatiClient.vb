' Declares a WCF client for the ICloudAlati contract that holds, for each service operation, three
' private delegates and one public Completed event, the parts of the event-based asynchronous call
' pattern. The begin delegate starts a call and yields an IAsyncResult. The end delegate turns
' that result into an Object array of outputs. The SendOrPostCallback receives a single state
' object, and ClientBase.InvokeAsync accepts exactly one delegate of each kind. Every field and
' event is an instance member, so separate client objects share nothing, and each field is Nothing
' until something assigns it.
Namespace CloudAlati

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati

        ''' <summary>
        ''' SendOrPostCallback is the delegate type that SynchronizationContext.Post and Send
        ''' accept. It takes a single Object state argument. These completion fields run wherever
        ''' the posting context sends them, not necessarily on the thread that began the call.
        ''' </summary>
        Private onCallCentar_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' BeginOperationDelegate is a delegate type nested in ClientBase, and it needs no
        ''' qualification here because the class inherits ClientBase(Of ICloudAlati). Its signature
        ''' takes the inputs as an Object array, an AsyncCallback and a state object, and returns
        ''' the IAsyncResult of the call it started.
        ''' </summary>
        Private onBeginCallCentar_SnimiDelegate As BeginOperationDelegate

        ''' <summary>
        ''' EndOperationDelegate takes the IAsyncResult from the matching begin step and returns an
        ''' Object array. InvokeAsync wraps that array in an InvokeAsyncCompletedEventArgs, which
        ''' becomes the state passed to the completed callback.
        ''' </summary>
        Private onEndCallCentar_SnimiDelegate As EndOperationDelegate

        ''' <summary>
        ''' The completed callback receives the InvokeAsyncCompletedEventArgs only as its Object
        ''' parameter. It has to cast that object back before it can read Results, Error, Cancelled
        ''' or UserState.
        ''' </summary>
        Private onCallCentar_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Each operation keeps its own triple, so CallCentar_Brisi has begin, end and completed
        ''' fields of its own even though they share types with the Snimi triple above. Assigning
        ''' one operation's delegate into another's field of the same type compiles without error,
        ''' so such a mix-up shows only at run time.
        ''' </summary>
        Private onBeginCallCentar_BrisiDelegate As BeginOperationDelegate

        ''' <summary>
        ''' The field is Private, so only code inside CloudAlatiClient can assign it. A class
        ''' deriving from this client cannot replace the end step of CallCentar_Brisi through this
        ''' field.
        ''' </summary>
        Private onEndCallCentar_BrisiDelegate As EndOperationDelegate

        ''' <summary>
        ''' Like every field in the class, this one starts as Nothing. Invoking a delegate that is
        ''' Nothing throws NullReferenceException, so it must be assigned before anything calls it.
        ''' </summary>
        Private onCallCentar_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The compiler treats fields of the same delegate type as interchangeable, so only the
        ''' name ties this triple to its operation. New triples should keep the onBegin, onEnd and
        ''' Completed naming around the operation name so each stays findable beside its event.
        ''' </summary>
        Private onBeginCallCentar_PopulateMRUNapomeneDelegate As BeginOperationDelegate

        Private onEndCallCentar_PopulateMRUNapomeneDelegate As EndOperationDelegate

        ''' <summary>
        ''' The completed callback is where a call returns to the posting context. Slow work inside
        ''' it holds up anything else queued on that context, such as painting when the context
        ''' belongs to a UI thread.
        ''' </summary>
        Private onCallCentar_PopulateMRUNapomeneCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Each bank export keeps its own triple, so one export's begin, end and completed steps
        ''' never share delegate instances with the other's. Calls of both can be in flight on the
        ''' same client at once.
        ''' </summary>
        Private onBeginVirmani_Export_MFBankaDelegate As BeginOperationDelegate

        Private onEndVirmani_Export_MFBankaDelegate As EndOperationDelegate

        Private onVirmani_Export_MFBankaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_Export_MojaBankaDelegate As BeginOperationDelegate

        Private onEndVirmani_Export_MojaBankaDelegate As EndOperationDelegate

        Private onVirmani_Export_MojaBankaCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The class carries DebuggerStepThrough, so stepping into its members in the debugger
        ''' steps over them. To follow a call, break in the handlers attached to the Completed
        ''' events instead.
        ''' </summary>
        Private onBeginCallCentar_PartnerSaldoDelegate As BeginOperationDelegate

        Private onEndCallCentar_PartnerSaldoDelegate As EndOperationDelegate

        Private onCallCentar_PartnerSaldoCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Log_Delete and Log_DeleteAll have separate triples. The delegates of one cannot complete
        ''' the other, even though all six fields have the same three types.
        ''' </summary>
        Private onBeginLog_DeleteDelegate As BeginOperationDelegate

        Private onEndLog_DeleteDelegate As EndOperationDelegate

        Private onLog_DeleteCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The GeneratedCode attribute on the class marks it as tool-generated, and code analysis
        ''' tools use that mark to skip it. Hand edits here therefore get no analysis warnings.
        ''' </summary>
        Private onBeginLog_DeleteAllDelegate As BeginOperationDelegate

        Private onEndLog_DeleteAllDelegate As EndOperationDelegate

        Private onLog_DeleteAllCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' If InvokeAsync is called on a thread that has no SynchronizationContext, the default
        ''' context posts completions to the thread pool. Handlers then run on pool threads and must
        ''' marshal to any UI themselves.
        ''' </summary>
        Private onBeginGetJSONTextDelegate As BeginOperationDelegate

        Private onEndGetJSONTextDelegate As EndOperationDelegate

        Private onGetJSONTextCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The PutniIno, PutniNalozi, PutniVozila and PutniTeretni groups repeat the same set of
        ''' triples, but adding a step to one group does not add it to the others. GetNextNalog, for
        ''' example, exists for Ino, Nalozi and Vozila but not for Teretni.
        ''' </summary>
        Private onBeginPutniIno_BrisiDelegate As BeginOperationDelegate

        Private onEndPutniIno_BrisiDelegate As EndOperationDelegate

        Private onPutniIno_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniIno_SnimiDelegate As BeginOperationDelegate

        Private onEndPutniIno_SnimiDelegate As EndOperationDelegate

        Private onPutniIno_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' ClientBase opens its channel on the first call if it is not already open. The first
        ''' operation started through these delegates can therefore take longer than later ones on
        ''' the same client.
        ''' </summary>
        Private onBeginPutniIno_PopulateGridDelegate As BeginOperationDelegate

        Private onEndPutniIno_PopulateGridDelegate As EndOperationDelegate

        Private onPutniIno_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniIno_PrintDelegate As BeginOperationDelegate

        Private onEndPutniIno_PrintDelegate As EndOperationDelegate

        Private onPutniIno_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniIno_GetNextNalogDelegate As BeginOperationDelegate

        Private onEndPutniIno_GetNextNalogDelegate As EndOperationDelegate

        Private onPutniIno_GetNextNalogCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniNalozi_BrisiDelegate As BeginOperationDelegate

        Private onEndPutniNalozi_BrisiDelegate As EndOperationDelegate

        Private onPutniNalozi_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniNalozi_SnimiDelegate As BeginOperationDelegate

        Private onEndPutniNalozi_SnimiDelegate As EndOperationDelegate

        Private onPutniNalozi_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniNalozi_PopulateGridDelegate As BeginOperationDelegate

        Private onEndPutniNalozi_PopulateGridDelegate As EndOperationDelegate

        Private onPutniNalozi_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniNalozi_PrintDelegate As BeginOperationDelegate

        Private onEndPutniNalozi_PrintDelegate As EndOperationDelegate

        Private onPutniNalozi_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniNalozi_GetNextNalogDelegate As BeginOperationDelegate

        Private onEndPutniNalozi_GetNextNalogDelegate As EndOperationDelegate

        Private onPutniNalozi_GetNextNalogCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniVozila_BrisiDelegate As BeginOperationDelegate

        Private onEndPutniVozila_BrisiDelegate As EndOperationDelegate

        Private onPutniVozila_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniVozila_SnimiDelegate As BeginOperationDelegate

        Private onEndPutniVozila_SnimiDelegate As EndOperationDelegate

        Private onPutniVozila_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniVozila_PopulateGridDelegate As BeginOperationDelegate

        Private onEndPutniVozila_PopulateGridDelegate As EndOperationDelegate

        Private onPutniVozila_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniVozila_PrintDelegate As BeginOperationDelegate

        Private onEndPutniVozila_PrintDelegate As EndOperationDelegate

        Private onPutniVozila_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The vehicle GetNextNalog triple is named PutniVozila_I_Teratna rather than PutniVozila,
        ''' so searching for PutniVozila_GetNextNalog finds nothing. Look it up under this name.
        ''' </summary>
        Private onBeginPutniVozila_I_Teratna_GetNextNalogDelegate As BeginOperationDelegate

        Private onEndPutniVozila_I_Teratna_GetNextNalogDelegate As EndOperationDelegate

        Private onPutniVozila_I_Teratna_GetNextNalogCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniTeretni_BrisiDelegate As BeginOperationDelegate

        Private onEndPutniTeretni_BrisiDelegate As EndOperationDelegate

        Private onPutniTeretni_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniTeretni_SnimiDelegate As BeginOperationDelegate

        Private onEndPutniTeretni_SnimiDelegate As EndOperationDelegate

        Private onPutniTeretni_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniTeretni_PopulateGridDelegate As BeginOperationDelegate

        Private onEndPutniTeretni_PopulateGridDelegate As EndOperationDelegate

        Private onPutniTeretni_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPutniTeretni_PrintDelegate As BeginOperationDelegate

        Private onEndPutniTeretni_PrintDelegate As EndOperationDelegate

        Private onPutniTeretni_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Virmani triples are not contiguous. Two appear near the top, this run continues
        ''' through the exports and the e-banking family, and others sit much lower down, including
        ''' KreiranjeIzVolontera, UpdateDatum, UpdateRacun and the ISO XML export. Searching by the
        ''' Virmani_ prefix is the reliable way to find them all.
        ''' </summary>
        Private onBeginVirmani_BrisiDelegate As BeginOperationDelegate

        Private onEndVirmani_BrisiDelegate As EndOperationDelegate

        Private onVirmani_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_SnimiDelegate As BeginOperationDelegate

        Private onEndVirmani_SnimiDelegate As EndOperationDelegate

        Private onVirmani_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_PopulateGridDelegate As BeginOperationDelegate

        Private onEndVirmani_PopulateGridDelegate As EndOperationDelegate

        Private onVirmani_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_PrintDelegate As BeginOperationDelegate

        Private onEndVirmani_PrintDelegate As EndOperationDelegate

        Private onVirmani_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Virmani_KreiranjeIzPlata, Virmani_KreiranjeIzUgovora and Virmani_KreiranjeIzVolontera
        ''' are three triples declared apart from one another, and they share nothing but the
        ''' prefix.
        ''' </summary>
        Private onBeginVirmani_KreiranjeIzPlataDelegate As BeginOperationDelegate

        Private onEndVirmani_KreiranjeIzPlataDelegate As EndOperationDelegate

        Private onVirmani_KreiranjeIzPlataCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Virmani_BrisiCijeliTip is a triple separate from Virmani_Brisi. Wiring the shorter
        ''' name's delegates into these fields would still compile, because every begin field shares
        ''' one type.
        ''' </summary>
        Private onBeginVirmani_BrisiCijeliTipDelegate As BeginOperationDelegate

        Private onEndVirmani_BrisiCijeliTipDelegate As EndOperationDelegate

        Private onVirmani_BrisiCijeliTipCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginGetTableBluePrintDelegate As BeginOperationDelegate

        Private onEndGetTableBluePrintDelegate As EndOperationDelegate

        Private onGetTableBluePrintCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_KreiranjeIzUgovoraDelegate As BeginOperationDelegate

        Private onEndVirmani_KreiranjeIzUgovoraDelegate As EndOperationDelegate

        Private onVirmani_KreiranjeIzUgovoraCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_Import_SubvencijeDelegate As BeginOperationDelegate

        Private onEndVirmani_Import_SubvencijeDelegate As EndOperationDelegate

        Private onVirmani_Import_SubvencijeCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' This operation's event uses plain AsyncCompletedEventArgs, which has no Results
        ''' property. The EndOperationDelegate signature still returns an Object array, but that
        ''' event type has nowhere to carry it to handlers.
        ''' </summary>
        Private onBeginVirmani_OsvjeziSelektovaneDelegate As BeginOperationDelegate

        Private onEndVirmani_OsvjeziSelektovaneDelegate As EndOperationDelegate

        Private onVirmani_OsvjeziSelektovaneCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The two CSV export triples sit side by side and differ only by the _BA suffix. Each has
        ''' a separate completed callback and a separate event argument type.
        ''' </summary>
        Private onBeginVirmani_ExportCSVDelegate As BeginOperationDelegate

        Private onEndVirmani_ExportCSVDelegate As EndOperationDelegate

        Private onVirmani_ExportCSVCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_ExportCSV_BADelegate As BeginOperationDelegate

        Private onEndVirmani_ExportCSV_BADelegate As EndOperationDelegate

        Private onVirmani_ExportCSV_BACompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_ExportXMLDelegate As BeginOperationDelegate

        Private onEndVirmani_ExportXMLDelegate As EndOperationDelegate

        Private onVirmani_ExportXMLCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The e-banking triples start here and run for eleven operations under the
        ''' Virmani_eBanking_ prefix. One eExport triple sits inside the run between two of them.
        ''' </summary>
        Private onBeginVirmani_eBanking_HypoDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_HypoDelegate As EndOperationDelegate

        Private onVirmani_eBanking_HypoCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_RaiffeisenDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_RaiffeisenDelegate As EndOperationDelegate

        Private onVirmani_eBanking_RaiffeisenCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_IntesaDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_IntesaDelegate As EndOperationDelegate

        Private onVirmani_eBanking_IntesaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_TKDISDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_TKDISDelegate As EndOperationDelegate

        Private onVirmani_eBanking_TKDISCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_UnicreditDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_UnicreditDelegate As EndOperationDelegate

        Private onVirmani_eBanking_UnicreditCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' This eExport triple differs from its neighbours by prefix, not by type. Anything that
        ''' collects operations by the Virmani_eBanking_ prefix would skip it.
        ''' </summary>
        Private onBeginVirmani_eExport_UnicreditDelegate As BeginOperationDelegate

        Private onEndVirmani_eExport_UnicreditDelegate As EndOperationDelegate

        Private onVirmani_eExport_UnicreditCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_SberbankDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_SberbankDelegate As EndOperationDelegate

        Private onVirmani_eBanking_SberbankCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_UnionDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_UnionDelegate As EndOperationDelegate

        Private onVirmani_eBanking_UnionCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_SELRENEXDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_SELRENEXDelegate As EndOperationDelegate

        Private onVirmani_eBanking_SELRENEXCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_SparkasseDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_SparkasseDelegate As EndOperationDelegate

        Private onVirmani_eBanking_SparkasseCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The last two e-banking triples share a stem and differ only in suffix. Each has its own
        ''' event argument type, so one's results cannot be read as the other's.
        ''' </summary>
        Private onBeginVirmani_eBanking_ProCreditPlaceDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_ProCreditPlaceDelegate As EndOperationDelegate

        Private onVirmani_eBanking_ProCreditPlaceCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_eBanking_ProCreditPUZDelegate As BeginOperationDelegate

        Private onEndVirmani_eBanking_ProCreditPUZDelegate As EndOperationDelegate

        Private onVirmani_eBanking_ProCreditPUZCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' FUCjenovnik_PopulateGrid begins a run of FU triples, but unlike FU_PovratNalogaGrid,
        ''' FU_VratiNalog and FU_Knjizi it has no underscore after FU. A search by the FU_ prefix
        ''' misses it.
        ''' </summary>
        Private onBeginFUCjenovnik_PopulateGridDelegate As BeginOperationDelegate

        Private onEndFUCjenovnik_PopulateGridDelegate As EndOperationDelegate

        Private onFUCjenovnik_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFU_PovratNalogaGridDelegate As BeginOperationDelegate

        Private onEndFU_PovratNalogaGridDelegate As EndOperationDelegate

        Private onFU_PovratNalogaGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFU_VratiNalogDelegate As BeginOperationDelegate

        Private onEndFU_VratiNalogDelegate As EndOperationDelegate

        Private onFU_VratiNalogCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFU_KnjiziDelegate As BeginOperationDelegate

        Private onEndFU_KnjiziDelegate As EndOperationDelegate

        Private onFU_KnjiziCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Log_Grid is declared here, apart from Log_Delete and Log_DeleteAll near the top, and the
        ''' three make up the Log triples.
        ''' </summary>
        Private onBeginLog_GridDelegate As BeginOperationDelegate

        Private onEndLog_GridDelegate As EndOperationDelegate

        Private onLog_GridCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The CirPisma group has six triples: Grid, Load, Snimi, Print, Brisi and Email. Only
        ''' Email completes with plain AsyncCompletedEventArgs.
        ''' </summary>
        Private onBeginCirPisma_GridDelegate As BeginOperationDelegate

        Private onEndCirPisma_GridDelegate As EndOperationDelegate

        Private onCirPisma_GridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCirPisma_LoadDelegate As BeginOperationDelegate

        Private onEndCirPisma_LoadDelegate As EndOperationDelegate

        Private onCirPisma_LoadCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCirPisma_SnimiDelegate As BeginOperationDelegate

        Private onEndCirPisma_SnimiDelegate As EndOperationDelegate

        Private onCirPisma_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCirPisma_PrintDelegate As BeginOperationDelegate

        Private onEndCirPisma_PrintDelegate As EndOperationDelegate

        Private onCirPisma_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCirPisma_BrisiDelegate As BeginOperationDelegate

        Private onEndCirPisma_BrisiDelegate As EndOperationDelegate

        Private onCirPisma_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCirPisma_EmailDelegate As BeginOperationDelegate

        Private onEndCirPisma_EmailDelegate As EndOperationDelegate

        Private onCirPisma_EmailCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Obrazac1450 group has Grid, Load, Brisi, Snimi, Print and Copy. Copy has no
        ''' counterpart in the CirPisma group, so code that treats the two groups alike must handle
        ''' that extra operation.
        ''' </summary>
        Private onBeginObrazac1450_GridDelegate As BeginOperationDelegate

        Private onEndObrazac1450_GridDelegate As EndOperationDelegate

        Private onObrazac1450_GridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginObrazac1450_LoadDelegate As BeginOperationDelegate

        Private onEndObrazac1450_LoadDelegate As EndOperationDelegate

        Private onObrazac1450_LoadCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginObrazac1450_BrisiDelegate As BeginOperationDelegate

        Private onEndObrazac1450_BrisiDelegate As EndOperationDelegate

        Private onObrazac1450_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginObrazac1450_SnimiDelegate As BeginOperationDelegate

        Private onEndObrazac1450_SnimiDelegate As EndOperationDelegate

        Private onObrazac1450_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginObrazac1450_PrintDelegate As BeginOperationDelegate

        Private onEndObrazac1450_PrintDelegate As EndOperationDelegate

        Private onObrazac1450_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginObrazac1450_CopyDelegate As BeginOperationDelegate

        Private onEndObrazac1450_CopyDelegate As EndOperationDelegate

        Private onObrazac1450_CopyCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' SS_INV has four triples in two places: XML import and export here, and XLS export and
        ''' import much further down. In the later pair, export comes before import.
        ''' </summary>
        Private onBeginSS_INV_XMLImportDelegate As BeginOperationDelegate

        Private onEndSS_INV_XMLImportDelegate As EndOperationDelegate

        Private onSS_INV_XMLImportCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSS_INV_XMLExportDelegate As BeginOperationDelegate

        Private onEndSS_INV_XMLExportDelegate As EndOperationDelegate

        Private onSS_INV_XMLExportCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The CRM triples run from here to CRM_Kontakti_ZaduziRazduzi, with
        ''' Virmani_KreiranjeIzVolontera between them, while CRM_Partner_Journal appears later on
        ''' its own. CRMBA_PopulateGRID shares the letters CRM but not the underscore.
        ''' </summary>
        Private onBeginCRM_PopulateGridPartneriDelegate As BeginOperationDelegate

        Private onEndCRM_PopulateGridPartneriDelegate As EndOperationDelegate

        Private onCRM_PopulateGridPartneriCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' CRM_PopulateGridJournal and the later CRM_Partner_Journal are separate triples with
        ''' separate event argument types, and the two cannot stand in for each other.
        ''' </summary>
        Private onBeginCRM_PopulateGridJournalDelegate As BeginOperationDelegate

        Private onEndCRM_PopulateGridJournalDelegate As EndOperationDelegate

        Private onCRM_PopulateGridJournalCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_PopulateGridKontaktiDelegate As BeginOperationDelegate

        Private onEndCRM_PopulateGridKontaktiDelegate As EndOperationDelegate

        Private onCRM_PopulateGridKontaktiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_PopulateGridTasksDelegate As BeginOperationDelegate

        Private onEndCRM_PopulateGridTasksDelegate As EndOperationDelegate

        Private onCRM_PopulateGridTasksCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_GetVrstaDSDelegate As BeginOperationDelegate

        Private onEndCRM_GetVrstaDSDelegate As EndOperationDelegate

        Private onCRM_GetVrstaDSCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_LoadFieldsDelegate As BeginOperationDelegate

        Private onEndCRM_LoadFieldsDelegate As EndOperationDelegate

        Private onCRM_LoadFieldsCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_LoadFields2Delegate As BeginOperationDelegate

        Private onEndCRM_LoadFields2Delegate As EndOperationDelegate

        Private onCRM_LoadFields2CompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_SnimiTaskDelegate As BeginOperationDelegate

        Private onEndCRM_SnimiTaskDelegate As EndOperationDelegate

        Private onCRM_SnimiTaskCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_SnimiTask2Delegate As BeginOperationDelegate

        Private onEndCRM_SnimiTask2Delegate As EndOperationDelegate

        Private onCRM_SnimiTask2CompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_TaskGetRowDelegate As BeginOperationDelegate

        Private onEndCRM_TaskGetRowDelegate As EndOperationDelegate

        Private onCRM_TaskGetRowCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Three CRM triples, BrisiTask, Vrste_Brisi and Kontakti_ZaduziRazduzi, belong to events
        ''' typed with plain AsyncCompletedEventArgs. Those events have no result property to
        ''' receive what the end step returns.
        ''' </summary>
        Private onBeginCRM_BrisiTaskDelegate As BeginOperationDelegate

        Private onEndCRM_BrisiTaskDelegate As EndOperationDelegate

        Private onCRM_BrisiTaskCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_Vrste_SnimiDelegate As BeginOperationDelegate

        Private onEndCRM_Vrste_SnimiDelegate As EndOperationDelegate

        Private onCRM_Vrste_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_Vrste_BrisiDelegate As BeginOperationDelegate

        Private onEndCRM_Vrste_BrisiDelegate As EndOperationDelegate

        Private onCRM_Vrste_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_KreiranjeIzVolonteraDelegate As BeginOperationDelegate

        Private onEndVirmani_KreiranjeIzVolonteraDelegate As EndOperationDelegate

        Private onVirmani_KreiranjeIzVolonteraCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_Kontakti_ZaduziRazduziDelegate As BeginOperationDelegate

        Private onEndCRM_Kontakti_ZaduziRazduziDelegate As EndOperationDelegate

        Private onCRM_Kontakti_ZaduziRazduziCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRMBA_PopulateGRIDDelegate As BeginOperationDelegate

        Private onEndCRMBA_PopulateGRIDDelegate As EndOperationDelegate

        Private onCRMBA_PopulateGRIDCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The ROK triples are split. Six are here, from PopulateFAZ to UpdateCjenovnik, and
        ''' ROK_DnevnaKontrola comes further down after the two _Procesiraj triples. PromjeniRok has
        ''' no ROK_ prefix at all.
        ''' </summary>
        Private onBeginROK_PopulateFAZDelegate As BeginOperationDelegate

        Private onEndROK_PopulateFAZDelegate As EndOperationDelegate

        Private onROK_PopulateFAZCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginROK_PopulateSTADelegate As BeginOperationDelegate

        Private onEndROK_PopulateSTADelegate As EndOperationDelegate

        Private onROK_PopulateSTACompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginROK_PopulateROKSingleDelegate As BeginOperationDelegate

        Private onEndROK_PopulateROKSingleDelegate As EndOperationDelegate

        Private onROK_PopulateROKSingleCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginROK_UpdateDelegate As BeginOperationDelegate

        Private onEndROK_UpdateDelegate As EndOperationDelegate

        Private onROK_UpdateCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' ROK_PopulateROKKRetanje has a doubled capital K. Its event and argument type repeat that
        ''' spelling, so it must be typed exactly as declared.
        ''' </summary>
        Private onBeginROK_PopulateROKKRetanjeDelegate As BeginOperationDelegate

        Private onEndROK_PopulateROKKRetanjeDelegate As EndOperationDelegate

        Private onROK_PopulateROKKRetanjeCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginROK_UpdateCjenovnikDelegate As BeginOperationDelegate

        Private onEndROK_UpdateCjenovnikDelegate As EndOperationDelegate

        Private onROK_UpdateCjenovnikCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginUgovori_GetZagDataDelegate As BeginOperationDelegate

        Private onEndUgovori_GetZagDataDelegate As EndOperationDelegate

        Private onUgovori_GetZagDataCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' FakturePredracuni_PopulateFakture and FakturePredracuni_PopulatePredracuni are two
        ''' triples with two events. A screen that shows both lists needs both handlers attached.
        ''' </summary>
        Private onBeginFakturePredracuni_PopulateFaktureDelegate As BeginOperationDelegate

        Private onEndFakturePredracuni_PopulateFaktureDelegate As EndOperationDelegate

        Private onFakturePredracuni_PopulateFaktureCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFakturePredracuni_PopulatePredracuniDelegate As BeginOperationDelegate

        Private onEndFakturePredracuni_PopulatePredracuniDelegate As EndOperationDelegate

        Private onFakturePredracuni_PopulatePredracuniCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginEMI_GetUserObrJedDelegate As BeginOperationDelegate

        Private onEndEMI_GetUserObrJedDelegate As EndOperationDelegate

        Private onEMI_GetUserObrJedCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPromjeniRokDelegate As BeginOperationDelegate

        Private onEndPromjeniRokDelegate As EndOperationDelegate

        Private onPromjeniRokCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The two _Procesiraj triples that follow have the same shape and differ only by prefix.
        ''' Each raises its own event with its own argument type.
        ''' </summary>
        Private onBeginQUAREMEX_ProcesirajDelegate As BeginOperationDelegate

        Private onEndQUAREMEX_ProcesirajDelegate As EndOperationDelegate

        Private onQUAREMEX_ProcesirajCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginZENDELOR_ProcesirajDelegate As BeginOperationDelegate

        Private onEndZENDELOR_ProcesirajDelegate As EndOperationDelegate

        Private onZENDELOR_ProcesirajCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginROK_DnevnaKontrolaDelegate As BeginOperationDelegate

        Private onEndROK_DnevnaKontrolaDelegate As EndOperationDelegate

        Private onROK_DnevnaKontrolaCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Virmani_UpdateDatum and Virmani_UpdateRacun belong to the Virmani group by prefix but
        ''' sit here, far from its other triples.
        ''' </summary>
        Private onBeginVirmani_UpdateDatumDelegate As BeginOperationDelegate

        Private onEndVirmani_UpdateDatumDelegate As EndOperationDelegate

        Private onVirmani_UpdateDatumCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_UpdateRacunDelegate As BeginOperationDelegate

        Private onEndVirmani_UpdateRacunDelegate As EndOperationDelegate

        Private onVirmani_UpdateRacunCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The UT group has PopulateGrid, LoadFields, Brisi, Snimi, Print and PopulateMedju.
        ''' UT_LoadFields is its own triple and shares no delegates with CRM_LoadFields.
        ''' </summary>
        Private onBeginUT_PopulateGridDelegate As BeginOperationDelegate

        Private onEndUT_PopulateGridDelegate As EndOperationDelegate

        Private onUT_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginUT_LoadFieldsDelegate As BeginOperationDelegate

        Private onEndUT_LoadFieldsDelegate As EndOperationDelegate

        Private onUT_LoadFieldsCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginUT_BrisiDelegate As BeginOperationDelegate

        Private onEndUT_BrisiDelegate As EndOperationDelegate

        Private onUT_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginUT_SnimiDelegate As BeginOperationDelegate

        Private onEndUT_SnimiDelegate As EndOperationDelegate

        Private onUT_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginUT_PrintDelegate As BeginOperationDelegate

        Private onEndUT_PrintDelegate As EndOperationDelegate

        Private onUT_PrintCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginUT_PopulateMedjuDelegate As BeginOperationDelegate

        Private onEndUT_PopulateMedjuDelegate As EndOperationDelegate

        Private onUT_PopulateMedjuCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Fiskalizacija triples run together from PopulateGRID to PopulateCurrentRow.
        ''' Fiskalizacija_GetHistorija is the last triple of the class, and
        ''' Fisk_PreuzimanjeNaServis_Report uses the shorter Fisk_ prefix.
        ''' </summary>
        Private onBeginFiskalizacija_PopulateGRIDDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_PopulateGRIDDelegate As EndOperationDelegate

        Private onFiskalizacija_PopulateGRIDCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_BrisiDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_BrisiDelegate As EndOperationDelegate

        Private onFiskalizacija_BrisiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_SnimiDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_SnimiDelegate As EndOperationDelegate

        Private onFiskalizacija_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_PopulateGRID_TehnickiDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_PopulateGRID_TehnickiDelegate As EndOperationDelegate

        Private onFiskalizacija_PopulateGRID_TehnickiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_BrojUredjajaDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_BrojUredjajaDelegate As EndOperationDelegate

        Private onFiskalizacija_BrojUredjajaCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_NextUgovorDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_NextUgovorDelegate As EndOperationDelegate

        Private onFiskalizacija_NextUgovorCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_Broj_Uredjaja_po_TipuDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_Broj_Uredjaja_po_TipuDelegate As EndOperationDelegate

        Private onFiskalizacija_Broj_Uredjaja_po_TipuCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_PopulateCurrentRowDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_PopulateCurrentRowDelegate As EndOperationDelegate

        Private onFiskalizacija_PopulateCurrentRowCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSS_INV_XLSExportDelegate As BeginOperationDelegate

        Private onEndSS_INV_XLSExportDelegate As EndOperationDelegate

        Private onSS_INV_XLSExportCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSS_INV_XLSImportDelegate As BeginOperationDelegate

        Private onEndSS_INV_XLSImportDelegate As EndOperationDelegate

        Private onSS_INV_XLSImportCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginNOKIA_PayrollDelegate As BeginOperationDelegate

        Private onEndNOKIA_PayrollDelegate As EndOperationDelegate

        Private onNOKIA_PayrollCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The Servis_ triples for Avansne_Fakture run from here to Povezivanje_Povezi. The two
        ''' KontrolaGKRM triples and CRM_Partner_Journal interrupt them.
        ''' </summary>
        Private onBeginServis_Avansne_Fakture_PopulateDGDelegate As BeginOperationDelegate

        Private onEndServis_Avansne_Fakture_PopulateDGDelegate As EndOperationDelegate

        Private onServis_Avansne_Fakture_PopulateDGCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginServis_Avansne_Fakture_Kreiraj_FUDelegate As BeginOperationDelegate

        Private onEndServis_Avansne_Fakture_Kreiraj_FUDelegate As EndOperationDelegate

        Private onServis_Avansne_Fakture_Kreiraj_FUCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' KontrolaGKRM_GK and KontrolaGKRM_RM differ only in their last two letters. Each has a
        ''' separate triple and a separate event.
        ''' </summary>
        Private onBeginKontrolaGKRM_GKDelegate As BeginOperationDelegate

        Private onEndKontrolaGKRM_GKDelegate As EndOperationDelegate

        Private onKontrolaGKRM_GKCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginKontrolaGKRM_RMDelegate As BeginOperationDelegate

        Private onEndKontrolaGKRM_RMDelegate As EndOperationDelegate

        Private onKontrolaGKRM_RMCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginCRM_Partner_JournalDelegate As BeginOperationDelegate

        Private onEndCRM_Partner_JournalDelegate As EndOperationDelegate

        Private onCRM_Partner_JournalCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The field names carry the same Strono and Storno spellings as their events. Only naming
        ''' links fields to events, so renaming one without the others is never caught at compile
        ''' time.
        ''' </summary>
        Private onBeginServis_Strono_Avansne_Fakture_PopulateDGDelegate As BeginOperationDelegate

        Private onEndServis_Strono_Avansne_Fakture_PopulateDGDelegate As EndOperationDelegate

        Private onServis_Strono_Avansne_Fakture_PopulateDGCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate As BeginOperationDelegate

        Private onEndServis_Storno_Avansne_Fakture_Kreiraj_FUDelegate As EndOperationDelegate

        Private onServis_Storno_Avansne_Fakture_Kreiraj_FUCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Each of the five Povezivanje steps keeps its own completed callback. If two steps are in
        ''' flight at once on this client, they finish in whatever order the service replies.
        ''' </summary>
        Private onBeginServis_Avansne_Fakture_Povezivanje_0Delegate As BeginOperationDelegate

        Private onEndServis_Avansne_Fakture_Povezivanje_0Delegate As EndOperationDelegate

        Private onServis_Avansne_Fakture_Povezivanje_0CompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginServis_Avansne_Fakture_Povezivanje_1Delegate As BeginOperationDelegate

        Private onEndServis_Avansne_Fakture_Povezivanje_1Delegate As EndOperationDelegate

        Private onServis_Avansne_Fakture_Povezivanje_1CompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginServis_Avansne_Fakture_Povezivanje_2Delegate As BeginOperationDelegate

        Private onEndServis_Avansne_Fakture_Povezivanje_2Delegate As EndOperationDelegate

        Private onServis_Avansne_Fakture_Povezivanje_2CompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginServis_Avansne_Fakture_Povezivanje_OslobodiDelegate As BeginOperationDelegate

        Private onEndServis_Avansne_Fakture_Povezivanje_OslobodiDelegate As EndOperationDelegate

        Private onServis_Avansne_Fakture_Povezivanje_OslobodiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginServis_Avansne_Fakture_Povezivanje_PoveziDelegate As BeginOperationDelegate

        Private onEndServis_Avansne_Fakture_Povezivanje_PoveziDelegate As EndOperationDelegate

        Private onServis_Avansne_Fakture_Povezivanje_PoveziCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginServis_Import_FileMakerDelegate As BeginOperationDelegate

        Private onEndServis_Import_FileMakerDelegate As EndOperationDelegate

        Private onServis_Import_FileMakerCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFisk_PreuzimanjeNaServis_ReportDelegate As BeginOperationDelegate

        Private onEndFisk_PreuzimanjeNaServis_ReportDelegate As EndOperationDelegate

        Private onFisk_PreuzimanjeNaServis_ReportCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginVirmani_Export_ISO_XMLDelegate As BeginOperationDelegate

        Private onEndVirmani_Export_ISO_XMLDelegate As EndOperationDelegate

        Private onVirmani_Export_ISO_XMLCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginFiskalizacija_GetHistorijaDelegate As BeginOperationDelegate

        Private onEndFiskalizacija_GetHistorijaDelegate As EndOperationDelegate

        Private onFiskalizacija_GetHistorijaCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Every Completed event below pairs with one field triple above. The name is the operation
        ''' name plus "Completed", and the argument type is the operation name plus
        ''' "CompletedEventArgs". These are instance events: a handler added to one CloudAlatiClient
        ''' never fires for calls made on another instance. A handler must be attached before the
        ''' call finishes to see it, because raising an event with no subscribers does nothing in
        ''' Visual Basic.
        ''' </summary>
        Public Event CallCentar_PopulateGridCompleted As System.EventHandler(Of CallCentar_PopulateGridCompletedEventArgs)

        ''' <summary>
        ''' If two calls of the same operation overlap, both complete through this one event.
        ''' AsyncCompletedEventArgs.UserState is the property that can tell them apart, so callers
        ''' that overlap calls should pass a distinct state for each.
        ''' </summary>
        Public Event CallCentar_SnimiCompleted As System.EventHandler(Of CallCentar_SnimiCompletedEventArgs)

        ''' <summary>
        ''' Visual Basic creates a hidden backing field named after the event with Event appended,
        ''' here CallCentar_BrisiCompletedEvent. No other member of the class may use that name.
        ''' </summary>
        Public Event CallCentar_BrisiCompleted As System.EventHandler(Of CallCentar_BrisiCompletedEventArgs)

        ''' <summary>
        ''' Only code inside this class can use RaiseEvent on this event. Outside code can only add
        ''' and remove handlers.
        ''' </summary>
        Public Event CallCentar_PopulateMRUNapomeneCompleted As System.EventHandler(Of CallCentar_PopulateMRUNapomeneCompletedEventArgs)

        ''' <summary>
        ''' The MFBanka and MojaBanka exports are separate operations from the Virmani_eBanking_
        ''' family. Each has its own field triple and event, so a subscriber to one bank's event is
        ''' never told about another bank's export.
        ''' </summary>
        Public Event Virmani_Export_MFBankaCompleted As System.EventHandler(Of Virmani_Export_MFBankaCompletedEventArgs)

        ''' <summary>
        ''' A handler attached with AddHandler is kept alive by this event for as long as the client
        ''' lives. A form that subscribes should call RemoveHandler when it closes if the client
        ''' outlives it.
        ''' </summary>
        Public Event Virmani_Export_MojaBankaCompleted As System.EventHandler(Of Virmani_Export_MojaBankaCompletedEventArgs)

        ''' <summary>
        ''' When several handlers are attached, they run one after another in the order they were
        ''' added. An exception thrown by one stops the rest from running for that completion.
        ''' </summary>
        Public Event CallCentar_PartnerSaldoCompleted As System.EventHandler(Of CallCentar_PartnerSaldoCompletedEventArgs)

        Public Event Log_DeleteCompleted As System.EventHandler(Of Log_DeleteCompletedEventArgs)

        ''' <summary>
        ''' Log_DeleteCompleted and Log_DeleteAllCompleted are separate events. A screen that offers
        ''' both deletions needs a handler on each to refresh after either one.
        ''' </summary>
        Public Event Log_DeleteAllCompleted As System.EventHandler(Of Log_DeleteAllCompletedEventArgs)

        ''' <summary>
        ''' A Handles clause binds to this event only when the client is held in a WithEvents
        ''' variable. A plain variable needs AddHandler instead.
        ''' </summary>
        Public Event GetJSONTextCompleted As System.EventHandler(Of GetJSONTextCompletedEventArgs)

        ''' <summary>
        ''' RemoveHandler removes a handler only when given the same method on the same target that
        ''' was added. A second lambda written the same way is a different delegate and is not
        ''' removed.
        ''' </summary>
        Public Event PutniIno_BrisiCompleted As System.EventHandler(Of PutniIno_BrisiCompletedEventArgs)

        ''' <summary>
        ''' Adding the same handler twice makes it run twice per completion, because the event keeps
        ''' duplicates.
        ''' </summary>
        Public Event PutniIno_SnimiCompleted As System.EventHandler(Of PutniIno_SnimiCompletedEventArgs)

        Public Event PutniIno_PopulateGridCompleted As System.EventHandler(Of PutniIno_PopulateGridCompletedEventArgs)

        Public Event PutniIno_PrintCompleted As System.EventHandler(Of PutniIno_PrintCompletedEventArgs)

        ''' <summary>
        ''' Each kind of travel order (Ino, Nalozi, Vozila, Teretni) has its own Brisi, Snimi,
        ''' PopulateGrid and Print events. A handler for one kind never sees completions of another
        ''' kind.
        ''' </summary>
        Public Event PutniIno_GetNextNalogCompleted As System.EventHandler(Of PutniIno_GetNextNalogCompletedEventArgs)

        Public Event PutniNalozi_BrisiCompleted As System.EventHandler(Of PutniNalozi_BrisiCompletedEventArgs)

        Public Event PutniNalozi_SnimiCompleted As System.EventHandler(Of PutniNalozi_SnimiCompletedEventArgs)

        ''' <summary>
        ''' Each PutniNalozi event has its own argument type. One handler method can serve several
        ''' of them only if its parameter is a shared base such as AsyncCompletedEventArgs, which
        ''' Visual Basic's relaxed delegate conversion accepts.
        ''' </summary>
        Public Event PutniNalozi_PopulateGridCompleted As System.EventHandler(Of PutniNalozi_PopulateGridCompletedEventArgs)

        Public Event PutniNalozi_PrintCompleted As System.EventHandler(Of PutniNalozi_PrintCompletedEventArgs)

        Public Event PutniNalozi_GetNextNalogCompleted As System.EventHandler(Of PutniNalozi_GetNextNalogCompletedEventArgs)

        Public Event PutniVozila_BrisiCompleted As System.EventHandler(Of PutniVozila_BrisiCompletedEventArgs)

        Public Event PutniVozila_SnimiCompleted As System.EventHandler(Of PutniVozila_SnimiCompletedEventArgs)

        Public Event PutniVozila_PopulateGridCompleted As System.EventHandler(Of PutniVozila_PopulateGridCompletedEventArgs)

        Public Event PutniVozila_PrintCompleted As System.EventHandler(Of PutniVozila_PrintCompletedEventArgs)

        ''' <summary>
        ''' The GetNextNalog operation for vehicles is named PutniVozila_I_Teratna. Its event name
        ''' must be used exactly as declared for AddHandler and Handles clauses to bind.
        ''' </summary>
        Public Event PutniVozila_I_Teratna_GetNextNalogCompleted As System.EventHandler(Of PutniVozila_I_Teratna_GetNextNalogCompletedEventArgs)

        Public Event PutniTeretni_BrisiCompleted As System.EventHandler(Of PutniTeretni_BrisiCompletedEventArgs)

        Public Event PutniTeretni_SnimiCompleted As System.EventHandler(Of PutniTeretni_SnimiCompletedEventArgs)

        Public Event PutniTeretni_PopulateGridCompleted As System.EventHandler(Of PutniTeretni_PopulateGridCompletedEventArgs)

        ''' <summary>
        ''' PutniTeretni_PrintCompleted is the last of the travel-order events. Unlike the other
        ''' three kinds, PutniTeretni has no GetNextNalog event.
        ''' </summary>
        Public Event PutniTeretni_PrintCompleted As System.EventHandler(Of PutniTeretni_PrintCompletedEventArgs)

        ''' <summary>
        ''' Virmani_BrisiCompleted is not raised for Virmani_BrisiCijeliTip, which has its own event
        ''' further down.
        ''' </summary>
        Public Event Virmani_BrisiCompleted As System.EventHandler(Of Virmani_BrisiCompletedEventArgs)

        ''' <summary>
        ''' Handlers for events with a typed argument should check e.Error and e.Cancelled,
        ''' inherited from AsyncCompletedEventArgs, before using anything else the argument carries.
        ''' </summary>
        Public Event Virmani_SnimiCompleted As System.EventHandler(Of Virmani_SnimiCompletedEventArgs)

        Public Event Virmani_PopulateGridCompleted As System.EventHandler(Of Virmani_PopulateGridCompletedEventArgs)

        Public Event Virmani_PrintCompleted As System.EventHandler(Of Virmani_PrintCompletedEventArgs)

        ''' <summary>
        ''' The three KreiranjeIz events, for Plata, Ugovora and Volontera, are declared far apart.
        ''' A screen that can start more than one of these operations needs a handler for each.
        ''' </summary>
        Public Event Virmani_KreiranjeIzPlataCompleted As System.EventHandler(Of Virmani_KreiranjeIzPlataCompletedEventArgs)

        Public Event Virmani_BrisiCijeliTipCompleted As System.EventHandler(Of Virmani_BrisiCijeliTipCompletedEventArgs)

        Public Event GetTableBluePrintCompleted As System.EventHandler(Of GetTableBluePrintCompletedEventArgs)

        Public Event Virmani_KreiranjeIzUgovoraCompleted As System.EventHandler(Of Virmani_KreiranjeIzUgovoraCompletedEventArgs)

        Public Event Virmani_Import_SubvencijeCompleted As System.EventHandler(Of Virmani_Import_SubvencijeCompletedEventArgs)

        ''' <summary>
        ''' Unlike its neighbours, this event carries plain AsyncCompletedEventArgs, so a handler
        ''' gets only Error, Cancelled and UserState. There is no result property to read, and
        ''' completion is the only signal that the operation finished.
        ''' </summary>
        Public Event Virmani_OsvjeziSelektovaneCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        ''' <summary>
        ''' Virmani_ExportCSV and Virmani_ExportCSV_BA are distinct operations. Each raises only its
        ''' own Completed event, so both need handlers if a screen can start either.
        ''' </summary>
        Public Event Virmani_ExportCSVCompleted As System.EventHandler(Of Virmani_ExportCSVCompletedEventArgs)

        Public Event Virmani_ExportCSV_BACompleted As System.EventHandler(Of Virmani_ExportCSV_BACompletedEventArgs)

        Public Event Virmani_ExportXMLCompleted As System.EventHandler(Of Virmani_ExportXMLCompletedEventArgs)

        ''' <summary>
        ''' Each bank in the e-banking family is its own operation with its own event and its own
        ''' event argument type. A screen that offers several banks must subscribe to each bank's
        ''' event it can start. Supporting another bank means adding a matching field triple and
        ''' event, not reusing one of these.
        ''' </summary>
        Public Event Virmani_eBanking_HypoCompleted As System.EventHandler(Of Virmani_eBanking_HypoCompletedEventArgs)

        Public Event Virmani_eBanking_RaiffeisenCompleted As System.EventHandler(Of Virmani_eBanking_RaiffeisenCompletedEventArgs)

        Public Event Virmani_eBanking_IntesaCompleted As System.EventHandler(Of Virmani_eBanking_IntesaCompletedEventArgs)

        Public Event Virmani_eBanking_TKDISCompleted As System.EventHandler(Of Virmani_eBanking_TKDISCompletedEventArgs)

        Public Event Virmani_eBanking_UnicreditCompleted As System.EventHandler(Of Virmani_eBanking_UnicreditCompletedEventArgs)

        ''' <summary>
        ''' Virmani_eExport_Unicredit is a separate operation from Virmani_eBanking_Unicredit, with
        ''' its own event. Handling one does not cover completion of the other.
        ''' </summary>
        Public Event Virmani_eExport_UnicreditCompleted As System.EventHandler(Of Virmani_eExport_UnicreditCompletedEventArgs)

        Public Event Virmani_eBanking_SberbankCompleted As System.EventHandler(Of Virmani_eBanking_SberbankCompletedEventArgs)

        Public Event Virmani_eBanking_UnionCompleted As System.EventHandler(Of Virmani_eBanking_UnionCompletedEventArgs)

        Public Event Virmani_eBanking_SELRENEXCompleted As System.EventHandler(Of Virmani_eBanking_SELRENEXCompletedEventArgs)

        Public Event Virmani_eBanking_SparkasseCompleted As System.EventHandler(Of Virmani_eBanking_SparkasseCompletedEventArgs)

        Public Event Virmani_eBanking_ProCreditPlaceCompleted As System.EventHandler(Of Virmani_eBanking_ProCreditPlaceCompletedEventArgs)

        Public Event Virmani_eBanking_ProCreditPUZCompleted As System.EventHandler(Of Virmani_eBanking_ProCreditPUZCompletedEventArgs)

        Public Event FUCjenovnik_PopulateGridCompleted As System.EventHandler(Of FUCjenovnik_PopulateGridCompletedEventArgs)

        Public Event FU_PovratNalogaGridCompleted As System.EventHandler(Of FU_PovratNalogaGridCompletedEventArgs)

        ''' <summary>
        ''' FU_PovratNalogaGrid and FU_VratiNalog are separate operations. Listing orders to return
        ''' and actually returning one complete through different events.
        ''' </summary>
        Public Event FU_VratiNalogCompleted As System.EventHandler(Of FU_VratiNalogCompletedEventArgs)

        Public Event FU_KnjiziCompleted As System.EventHandler(Of FU_KnjiziCompletedEventArgs)

        Public Event Log_GridCompleted As System.EventHandler(Of Log_GridCompletedEventArgs)

        Public Event CirPisma_GridCompleted As System.EventHandler(Of CirPisma_GridCompletedEventArgs)

        Public Event CirPisma_LoadCompleted As System.EventHandler(Of CirPisma_LoadCompletedEventArgs)

        Public Event CirPisma_SnimiCompleted As System.EventHandler(Of CirPisma_SnimiCompletedEventArgs)

        Public Event CirPisma_PrintCompleted As System.EventHandler(Of CirPisma_PrintCompletedEventArgs)

        Public Event CirPisma_BrisiCompleted As System.EventHandler(Of CirPisma_BrisiCompletedEventArgs)

        ''' <summary>
        ''' CirPisma_Email also completes with plain AsyncCompletedEventArgs, so a handler can learn
        ''' only whether the mail step failed or was cancelled. Nothing else comes back through the
        ''' event.
        ''' </summary>
        Public Event CirPisma_EmailCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event Obrazac1450_GridCompleted As System.EventHandler(Of Obrazac1450_GridCompletedEventArgs)

        Public Event Obrazac1450_LoadCompleted As System.EventHandler(Of Obrazac1450_LoadCompletedEventArgs)

        Public Event Obrazac1450_BrisiCompleted As System.EventHandler(Of Obrazac1450_BrisiCompletedEventArgs)

        Public Event Obrazac1450_SnimiCompleted As System.EventHandler(Of Obrazac1450_SnimiCompletedEventArgs)

        Public Event Obrazac1450_PrintCompleted As System.EventHandler(Of Obrazac1450_PrintCompletedEventArgs)

        Public Event Obrazac1450_CopyCompleted As System.EventHandler(Of Obrazac1450_CopyCompletedEventArgs)

        ''' <summary>
        ''' The XML and XLS import and export operations for SS_INV each have their own event. A
        ''' screen offering both formats needs a handler for each one it can start.
        ''' </summary>
        Public Event SS_INV_XMLImportCompleted As System.EventHandler(Of SS_INV_XMLImportCompletedEventArgs)

        Public Event SS_INV_XMLExportCompleted As System.EventHandler(Of SS_INV_XMLExportCompletedEventArgs)

        Public Event CRM_PopulateGridPartneriCompleted As System.EventHandler(Of CRM_PopulateGridPartneriCompletedEventArgs)

        Public Event CRM_PopulateGridJournalCompleted As System.EventHandler(Of CRM_PopulateGridJournalCompletedEventArgs)

        Public Event CRM_PopulateGridKontaktiCompleted As System.EventHandler(Of CRM_PopulateGridKontaktiCompletedEventArgs)

        Public Event CRM_PopulateGridTasksCompleted As System.EventHandler(Of CRM_PopulateGridTasksCompletedEventArgs)

        Public Event CRM_GetVrstaDSCompleted As System.EventHandler(Of CRM_GetVrstaDSCompletedEventArgs)

        ''' <summary>
        ''' CRM_LoadFields and CRM_LoadFields2 likewise complete through different events with
        ''' different argument types.
        ''' </summary>
        Public Event CRM_LoadFieldsCompleted As System.EventHandler(Of CRM_LoadFieldsCompletedEventArgs)

        Public Event CRM_LoadFields2Completed As System.EventHandler(Of CRM_LoadFields2CompletedEventArgs)

        ''' <summary>
        ''' CRM_SnimiTask and CRM_SnimiTask2 are separate operations with separate events and
        ''' argument types. A handler for one is not called when the other completes.
        ''' </summary>
        Public Event CRM_SnimiTaskCompleted As System.EventHandler(Of CRM_SnimiTaskCompletedEventArgs)

        Public Event CRM_SnimiTask2Completed As System.EventHandler(Of CRM_SnimiTask2CompletedEventArgs)

        Public Event CRM_TaskGetRowCompleted As System.EventHandler(Of CRM_TaskGetRowCompletedEventArgs)

        ''' <summary>
        ''' Deleting a CRM task reports through plain AsyncCompletedEventArgs. A handler that needs
        ''' to know which task went must keep that itself or pass it as the user state, because the
        ''' arguments hold no returned data.
        ''' </summary>
        Public Event CRM_BrisiTaskCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event CRM_Vrste_SnimiCompleted As System.EventHandler(Of CRM_Vrste_SnimiCompletedEventArgs)

        ''' <summary>
        ''' CRM_Vrste_Brisi, like CRM_BrisiTask, returns nothing through its event. Check e.Error
        ''' before treating the deletion as done, since no result value exists to confirm it.
        ''' </summary>
        Public Event CRM_Vrste_BrisiCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        ''' <summary>
        ''' Although it is declared among the CRM events, this is a Virmani event with its own
        ''' argument type. Grouping events by their position here would misfile it.
        ''' </summary>
        Public Event Virmani_KreiranjeIzVolonteraCompleted As System.EventHandler(Of Virmani_KreiranjeIzVolonteraCompletedEventArgs)

        ''' <summary>
        ''' CRM_Kontakti_ZaduziRazduzi completes with plain AsyncCompletedEventArgs, so success is
        ''' shown only by Error being Nothing and Cancelled being False.
        ''' </summary>
        Public Event CRM_Kontakti_ZaduziRazduziCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event CRMBA_PopulateGRIDCompleted As System.EventHandler(Of CRMBA_PopulateGRIDCompletedEventArgs)

        Public Event ROK_PopulateFAZCompleted As System.EventHandler(Of ROK_PopulateFAZCompletedEventArgs)

        Public Event ROK_PopulateSTACompleted As System.EventHandler(Of ROK_PopulateSTACompletedEventArgs)

        Public Event ROK_PopulateROKSingleCompleted As System.EventHandler(Of ROK_PopulateROKSingleCompletedEventArgs)

        ''' <summary>
        ''' ROK_Update and ROK_UpdateCjenovnik raise different events with different argument types.
        ''' </summary>
        Public Event ROK_UpdateCompleted As System.EventHandler(Of ROK_UpdateCompletedEventArgs)

        Public Event ROK_PopulateROKKRetanjeCompleted As System.EventHandler(Of ROK_PopulateROKKRetanjeCompletedEventArgs)

        Public Event ROK_UpdateCjenovnikCompleted As System.EventHandler(Of ROK_UpdateCjenovnikCompletedEventArgs)

        Public Event Ugovori_GetZagDataCompleted As System.EventHandler(Of Ugovori_GetZagDataCompletedEventArgs)

        Public Event FakturePredracuni_PopulateFaktureCompleted As System.EventHandler(Of FakturePredracuni_PopulateFaktureCompletedEventArgs)

        Public Event FakturePredracuni_PopulatePredracuniCompleted As System.EventHandler(Of FakturePredracuni_PopulatePredracuniCompletedEventArgs)

        Public Event EMI_GetUserObrJedCompleted As System.EventHandler(Of EMI_GetUserObrJedCompletedEventArgs)

        ''' <summary>
        ''' PromjeniRokCompleted has no ROK_ prefix and sits between EMI_GetUserObrJedCompleted and
        ''' the two _Procesiraj events. It is easy to miss when wiring up the ROK_ events.
        ''' </summary>
        Public Event PromjeniRokCompleted As System.EventHandler(Of PromjeniRokCompletedEventArgs)

        Public Event QUAREMEX_ProcesirajCompleted As System.EventHandler(Of QUAREMEX_ProcesirajCompletedEventArgs)

        Public Event ZENDELOR_ProcesirajCompleted As System.EventHandler(Of ZENDELOR_ProcesirajCompletedEventArgs)

        ''' <summary>
        ''' ROK_DnevnaKontrolaCompleted is declared apart from the other ROK_ events, and a search
        ''' by prefix is needed to gather them all.
        ''' </summary>
        Public Event ROK_DnevnaKontrolaCompleted As System.EventHandler(Of ROK_DnevnaKontrolaCompletedEventArgs)

        Public Event Virmani_UpdateDatumCompleted As System.EventHandler(Of Virmani_UpdateDatumCompletedEventArgs)

        Public Event Virmani_UpdateRacunCompleted As System.EventHandler(Of Virmani_UpdateRacunCompletedEventArgs)

        Public Event UT_PopulateGridCompleted As System.EventHandler(Of UT_PopulateGridCompletedEventArgs)

        Public Event UT_LoadFieldsCompleted As System.EventHandler(Of UT_LoadFieldsCompletedEventArgs)

        ''' <summary>
        ''' UT_BrisiCompleted has its own argument type, while CRM_BrisiTaskCompleted and
        ''' CRM_Vrste_BrisiCompleted use plain AsyncCompletedEventArgs. Brisi-named operations here
        ''' do not share one completion shape.
        ''' </summary>
        Public Event UT_BrisiCompleted As System.EventHandler(Of UT_BrisiCompletedEventArgs)

        Public Event UT_SnimiCompleted As System.EventHandler(Of UT_SnimiCompletedEventArgs)

        Public Event UT_PrintCompleted As System.EventHandler(Of UT_PrintCompletedEventArgs)

        Public Event UT_PopulateMedjuCompleted As System.EventHandler(Of UT_PopulateMedjuCompletedEventArgs)

        Public Event Fiskalizacija_PopulateGRIDCompleted As System.EventHandler(Of Fiskalizacija_PopulateGRIDCompletedEventArgs)

        Public Event Fiskalizacija_BrisiCompleted As System.EventHandler(Of Fiskalizacija_BrisiCompletedEventArgs)

        Public Event Fiskalizacija_SnimiCompleted As System.EventHandler(Of Fiskalizacija_SnimiCompletedEventArgs)

        ''' <summary>
        ''' Fiskalizacija_PopulateGRID and Fiskalizacija_PopulateGRID_Tehnicki are distinct
        ''' operations. A grid filled from one does not refresh when the other completes.
        ''' </summary>
        Public Event Fiskalizacija_PopulateGRID_TehnickiCompleted As System.EventHandler(Of Fiskalizacija_PopulateGRID_TehnickiCompletedEventArgs)

        ''' <summary>
        ''' Fiskalizacija_BrojUredjaja and Fiskalizacija_Broj_Uredjaja_po_Tipu report through
        ''' different events, so handling one does not cover completion of the other.
        ''' </summary>
        Public Event Fiskalizacija_BrojUredjajaCompleted As System.EventHandler(Of Fiskalizacija_BrojUredjajaCompletedEventArgs)

        Public Event Fiskalizacija_NextUgovorCompleted As System.EventHandler(Of Fiskalizacija_NextUgovorCompletedEventArgs)

        Public Event Fiskalizacija_Broj_Uredjaja_po_TipuCompleted As System.EventHandler(Of Fiskalizacija_Broj_Uredjaja_po_TipuCompletedEventArgs)

        Public Event Fiskalizacija_PopulateCurrentRowCompleted As System.EventHandler(Of Fiskalizacija_PopulateCurrentRowCompletedEventArgs)

        ''' <summary>
        ''' In the XLS pair, export is declared before import, the reverse of the XML pair. The
        ''' order has no effect on binding, which works by name.
        ''' </summary>
        Public Event SS_INV_XLSExportCompleted As System.EventHandler(Of SS_INV_XLSExportCompletedEventArgs)

        Public Event SS_INV_XLSImportCompleted As System.EventHandler(Of SS_INV_XLSImportCompletedEventArgs)

        ''' <summary>
        ''' NOKIA_Payroll is one operation with its own field triple and event. Its name is used as
        ''' it stands here.
        ''' </summary>
        Public Event NOKIA_PayrollCompleted As System.EventHandler(Of NOKIA_PayrollCompletedEventArgs)

        Public Event Servis_Avansne_Fakture_PopulateDGCompleted As System.EventHandler(Of Servis_Avansne_Fakture_PopulateDGCompletedEventArgs)

        Public Event Servis_Avansne_Fakture_Kreiraj_FUCompleted As System.EventHandler(Of Servis_Avansne_Fakture_Kreiraj_FUCompletedEventArgs)

        Public Event KontrolaGKRM_GKCompleted As System.EventHandler(Of KontrolaGKRM_GKCompletedEventArgs)

        Public Event KontrolaGKRM_RMCompleted As System.EventHandler(Of KontrolaGKRM_RMCompletedEventArgs)

        Public Event CRM_Partner_JournalCompleted As System.EventHandler(Of CRM_Partner_JournalCompletedEventArgs)

        ''' <summary>
        ''' The two names in this Avansne_Fakture pair are spelled differently from each other.
        ''' Subscribers must use each event name exactly as declared here.
        ''' </summary>
        Public Event Servis_Strono_Avansne_Fakture_PopulateDGCompleted As System.EventHandler(Of Servis_Strono_Avansne_Fakture_PopulateDGCompletedEventArgs)

        Public Event Servis_Storno_Avansne_Fakture_Kreiraj_FUCompleted As System.EventHandler(Of Servis_Storno_Avansne_Fakture_Kreiraj_FUCompletedEventArgs)

        ''' <summary>
        ''' The Povezivanje operations numbered 0, 1 and 2, together with Oslobodi and Povezi, each
        ''' raise a separate event. A caller that runs them as steps must start the next step from
        ''' the previous step's handler if the order matters, since nothing in these declarations
        ''' sequences them.
        ''' </summary>
        Public Event Servis_Avansne_Fakture_Povezivanje_0Completed As System.EventHandler(Of Servis_Avansne_Fakture_Povezivanje_0CompletedEventArgs)

        Public Event Servis_Avansne_Fakture_Povezivanje_1Completed As System.EventHandler(Of Servis_Avansne_Fakture_Povezivanje_1CompletedEventArgs)

        Public Event Servis_Avansne_Fakture_Povezivanje_2Completed As System.EventHandler(Of Servis_Avansne_Fakture_Povezivanje_2CompletedEventArgs)

        Public Event Servis_Avansne_Fakture_Povezivanje_OslobodiCompleted As System.EventHandler(Of Servis_Avansne_Fakture_Povezivanje_OslobodiCompletedEventArgs)

        Public Event Servis_Avansne_Fakture_Povezivanje_PoveziCompleted As System.EventHandler(Of Servis_Avansne_Fakture_Povezivanje_PoveziCompletedEventArgs)

        Public Event Servis_Import_FileMakerCompleted As System.EventHandler(Of Servis_Import_FileMakerCompletedEventArgs)

        Public Event Fisk_PreuzimanjeNaServis_ReportCompleted As System.EventHandler(Of Fisk_PreuzimanjeNaServis_ReportCompletedEventArgs)

        ''' <summary>
        ''' The ISO XML export has its own event, apart from Virmani_ExportXMLCompleted. Subscribing
        ''' to one does not deliver completions of the other.
        ''' </summary>
        Public Event Virmani_Export_ISO_XMLCompleted As System.EventHandler(Of Virmani_Export_ISO_XMLCompletedEventArgs)

        ''' <summary>
        ''' Fiskalizacija_GetHistorijaCompleted is the last event declared and pairs with the last
        ''' field triple. It stands apart from the other Fiskalizacija events, which are declared
        ''' together higher up.
        ''' </summary>
        Public Event Fiskalizacija_GetHistorijaCompleted As System.EventHandler(Of Fiskalizacija_GetHistorijaCompletedEventArgs)

    End Class

End Namespace
