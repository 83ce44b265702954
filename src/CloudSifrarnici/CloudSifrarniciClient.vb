' Declares the fields and events of a WCF client for the ICloudSifrarnici service contract. The
' client takes its channel handling from ClientBase and commits to every contract member. Most
' operations keep three delegate fields. A begin delegate starts the call with its arguments
' packed into an Object array. An end delegate collects the outputs as an Object array. A
' SendOrPostCallback turns the finished call into the public Completed event named after the
' operation. These delegate types are the ones ClientBase.InvokeAsync takes, so an event-based
' call runs begin, then end, then completion callback, then event. All fields start as Nothing and
' belong to one client instance, shared by every call made through it.
Option Strict On
Option Explicit On


Namespace CloudSifrarnici
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CloudSifrarniciClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudSifrarnici.ICloudSifrarnici)
        Implements LineWin.CloudSifrarnici.ICloudSifrarnici
        
        ''' <summary>
        ''' Begin delegate for HelloMi, of ClientBase's BeginOperationDelegate type. It takes the
        ''' operation's arguments packed into an Object array, an AsyncCallback and a state object,
        ''' and returns the IAsyncResult of the started call. It stays Nothing until assigned, so
        ''' one assignment can serve every later call on this instance.
        ''' </summary>
        Private onBeginHelloMiDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End delegate for HelloMi, of ClientBase's EndOperationDelegate type. Given the
        ''' IAsyncResult from the begin delegate, it finishes the call and returns the outputs as an
        ''' Object array. When used with InvokeAsync, that array becomes the Results of the
        ''' completion arguments.
        ''' </summary>
        Private onEndHelloMiDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for HelloMi. When passed to InvokeAsync, it is posted through the
        ''' AsyncOperation created at the start of the call. With a UI SynchronizationContext, it
        ''' therefore runs on the thread that began the call. Its single state argument is an
        ''' InvokeAsyncCompletedEventArgs carrying Results, Error, Cancelled and UserState.
        ''' </summary>
        Private onHelloMiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The begin, end and completion triple repeats for each operation below. Each triple
        ''' shares its operation's name with a Completed event and, for most operations, an event
        ''' args type. Renaming an operation consistently therefore touches its three fields, its
        ''' event and its args type together.
        ''' </summary>
        Private onBeginSnimi_VrstaNalogaDelegate As BeginOperationDelegate
        
        Private onEndSnimi_VrstaNalogaDelegate As EndOperationDelegate
        
        Private onSnimi_VrstaNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_VrstaNalogaDelegate As BeginOperationDelegate
        
        Private onEndBrisi_VrstaNalogaDelegate As EndOperationDelegate
        
        Private onBrisi_VrstaNalogaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_ObrJedDelegate As BeginOperationDelegate
        
        Private onEndSnimi_ObrJedDelegate As EndOperationDelegate
        
        Private onSnimi_ObrJedCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_ObrJedDelegate As BeginOperationDelegate
        
        Private onEndBrisi_ObrJedDelegate As EndOperationDelegate
        
        Private onBrisi_ObrJedCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The three fields of one operation are independent of each other: assigning the begin
        ''' delegate does not assign the end delegate or the completion callback, and each may be
        ''' Nothing on its own.
        ''' </summary>
        Private onBeginObrJed_DodijeliPartnereDelegate As BeginOperationDelegate
        
        Private onEndObrJed_DodijeliPartnereDelegate As EndOperationDelegate
        
        Private onObrJed_DodijeliPartnereCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_KontaDelegate As BeginOperationDelegate
        
        Private onEndSnimi_KontaDelegate As EndOperationDelegate
        
        Private onSnimi_KontaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_KontaDelegate As BeginOperationDelegate
        
        Private onEndBrisi_KontaDelegate As EndOperationDelegate
        
        Private onBrisi_KontaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Here the Brisi group precedes the Snimi group, the reverse of the neighbouring pairs.
        ''' Field order has no effect at run time, so these groups may be rearranged without
        ''' changing behaviour.
        ''' </summary>
        Private onBeginBrisi_OPISDelegate As BeginOperationDelegate
        
        Private onEndBrisi_OPISDelegate As EndOperationDelegate
        
        Private onBrisi_OPISCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_OPISDelegate As BeginOperationDelegate
        
        Private onEndSnimi_OPISDelegate As EndOperationDelegate
        
        Private onSnimi_OPISCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Snimi_Partneri triple sits here, while the Brisi_Partneri triple comes later, after
        ''' the Drzava groups. Searching by the full operation name is the dependable way to find
        ''' every field of one operation.
        ''' </summary>
        Private onBeginSnimi_PartneriDelegate As BeginOperationDelegate
        
        Private onEndSnimi_PartneriDelegate As EndOperationDelegate
        
        Private onSnimi_PartneriCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_GradDelegate As BeginOperationDelegate
        
        Private onEndSnimi_GradDelegate As EndOperationDelegate
        
        Private onSnimi_GradCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_GradDelegate As BeginOperationDelegate
        
        Private onEndBrisi_GradDelegate As EndOperationDelegate
        
        Private onBrisi_GradCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_KantonDelegate As BeginOperationDelegate
        
        Private onEndSnimi_KantonDelegate As EndOperationDelegate
        
        Private onSnimi_KantonCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_KantonDelegate As BeginOperationDelegate
        
        Private onEndBrisi_KantonDelegate As EndOperationDelegate
        
        Private onBrisi_KantonCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_DrzavaDelegate As BeginOperationDelegate
        
        Private onEndSnimi_DrzavaDelegate As EndOperationDelegate
        
        Private onSnimi_DrzavaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_DrzavaDelegate As BeginOperationDelegate
        
        Private onEndBrisi_DrzavaDelegate As EndOperationDelegate
        
        Private onBrisi_DrzavaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_PartneriDelegate As BeginOperationDelegate
        
        Private onEndBrisi_PartneriDelegate As EndOperationDelegate
        
        Private onBrisi_PartneriCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_TarifeDelegate As BeginOperationDelegate
        
        Private onEndSnimi_TarifeDelegate As EndOperationDelegate
        
        Private onSnimi_TarifeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_TarifeDelegate As BeginOperationDelegate
        
        Private onEndBrisi_TarifeDelegate As EndOperationDelegate
        
        Private onBrisi_TarifeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_CarinskeTarifeDelegate As BeginOperationDelegate
        
        Private onEndSnimi_CarinskeTarifeDelegate As EndOperationDelegate
        
        Private onSnimi_CarinskeTarifeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_CarinskeTarifeDelegate As BeginOperationDelegate
        
        Private onEndBrisi_CarinskeTarifeDelegate As EndOperationDelegate
        
        Private onBrisi_CarinskeTarifeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_NapomeneDelegate As BeginOperationDelegate
        
        Private onEndSnimi_NapomeneDelegate As EndOperationDelegate
        
        Private onSnimi_NapomeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_NapomeneDelegate As BeginOperationDelegate
        
        Private onEndBrisi_NapomeneDelegate As EndOperationDelegate
        
        Private onBrisi_NapomeneCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_NacinPlacanjaDelegate As BeginOperationDelegate
        
        Private onEndSnimi_NacinPlacanjaDelegate As EndOperationDelegate
        
        Private onSnimi_NacinPlacanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_NacinPlacanjaDelegate As BeginOperationDelegate
        
        Private onEndBrisi_NacinPlacanjaDelegate As EndOperationDelegate
        
        Private onBrisi_NacinPlacanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Import_KursnaLista, Snimi_KursnaLista, Brisi_KursnaLista and Kurs_Postoji each have
        ''' their own triple, even though their names overlap. A change to one operation's delegates
        ''' leaves the other three untouched.
        ''' </summary>
        Private onBeginImport_KursnaListaDelegate As BeginOperationDelegate
        
        Private onEndImport_KursnaListaDelegate As EndOperationDelegate
        
        Private onImport_KursnaListaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_KursnaListaDelegate As BeginOperationDelegate
        
        Private onEndSnimi_KursnaListaDelegate As EndOperationDelegate
        
        Private onSnimi_KursnaListaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_KursnaListaDelegate As BeginOperationDelegate
        
        Private onEndBrisi_KursnaListaDelegate As EndOperationDelegate
        
        Private onBrisi_KursnaListaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKurs_PostojiDelegate As BeginOperationDelegate
        
        Private onEndKurs_PostojiDelegate As EndOperationDelegate
        
        Private onKurs_PostojiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPromjenaSifre_PartneriDelegate As BeginOperationDelegate
        
        Private onEndPromjenaSifre_PartneriDelegate As EndOperationDelegate
        
        Private onPromjenaSifre_PartneriCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_PolitikeDelegate As BeginOperationDelegate
        
        Private onEndSnimi_PolitikeDelegate As EndOperationDelegate
        
        Private onSnimi_PolitikeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_PolitikeDelegate As BeginOperationDelegate
        
        Private onEndBrisi_PolitikeDelegate As EndOperationDelegate
        
        Private onBrisi_PolitikeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The operation is spelled BrisiSVE_Politke in these fields and in its event, unlike the
        ''' Politike spelling of its neighbours. Handler wiring and searches must use this exact
        ''' spelling, or they will not match.
        ''' </summary>
        Private onBeginBrisiSVE_PolitkeDelegate As BeginOperationDelegate
        
        Private onEndBrisiSVE_PolitkeDelegate As EndOperationDelegate
        
        Private onBrisiSVE_PolitkeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegates are immutable reference types, so one cached delegate can serve overlapping
        ''' calls as long as it holds no per-call state. With InvokeAsync, per-call data travels in
        ''' the argument array and the userState object instead.
        ''' </summary>
        Private onBeginBrisi_Politike_MultipleDelegate As BeginOperationDelegate
        
        Private onEndBrisi_Politike_MultipleDelegate As EndOperationDelegate
        
        Private onBrisi_Politike_MultipleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUpdate_Politike_VrijemeDoDelegate As BeginOperationDelegate
        
        Private onEndUpdate_Politike_VrijemeDoDelegate As EndOperationDelegate
        
        Private onUpdate_Politike_VrijemeDoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_TroskoviDelegate As BeginOperationDelegate
        
        Private onEndSnimi_TroskoviDelegate As EndOperationDelegate
        
        Private onSnimi_TroskoviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_TroskoviDelegate As BeginOperationDelegate
        
        Private onEndBrisi_TroskoviDelegate As EndOperationDelegate
        
        Private onBrisi_TroskoviCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_StalnaDelegate As BeginOperationDelegate
        
        Private onEndSnimi_StalnaDelegate As EndOperationDelegate
        
        Private onSnimi_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_StalnaDelegate As BeginOperationDelegate
        
        Private onEndBrisi_StalnaDelegate As EndOperationDelegate
        
        Private onBrisi_StalnaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_NomGrupeDelegate As BeginOperationDelegate
        
        Private onEndSnimi_NomGrupeDelegate As EndOperationDelegate
        
        Private onSnimi_NomGrupeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_NomGrupeDelegate As BeginOperationDelegate
        
        Private onEndBrisi_NomGrupeDelegate As EndOperationDelegate
        
        Private onBrisi_NomGrupeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_SitniDelegate As BeginOperationDelegate
        
        Private onEndSnimi_SitniDelegate As EndOperationDelegate
        
        Private onSnimi_SitniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginBrisi_SitniDelegate As BeginOperationDelegate
        
        Private onEndBrisi_SitniDelegate As EndOperationDelegate
        
        Private onBrisi_SitniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGrid_ReversiDelegate As BeginOperationDelegate
        
        Private onEndPopulateGrid_ReversiDelegate As EndOperationDelegate
        
        Private onPopulateGrid_ReversiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_ReversDelegate As BeginOperationDelegate
        
        Private onEndSnimi_ReversDelegate As EndOperationDelegate
        
        Private onSnimi_ReversCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrint_ReversiDelegate As BeginOperationDelegate
        
        Private onEndPrint_ReversiDelegate As EndOperationDelegate
        
        Private onPrint_ReversiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginProvjeraBrisanja_DetaljiDelegate As BeginOperationDelegate
        
        Private onEndProvjeraBrisanja_DetaljiDelegate As EndOperationDelegate
        
        Private onProvjeraBrisanja_DetaljiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SaveFirmaSettings, RemoveFirmaSettings and LoadFirmaSettings keep the same three-field
        ''' layout. The first two report completion only through plain AsyncCompletedEventArgs, as
        ''' their events below show.
        ''' </summary>
        Private onBeginSaveFirmaSettingsDelegate As BeginOperationDelegate
        
        Private onEndSaveFirmaSettingsDelegate As EndOperationDelegate
        
        Private onSaveFirmaSettingsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRemoveFirmaSettingsDelegate As BeginOperationDelegate
        
        Private onEndRemoveFirmaSettingsDelegate As EndOperationDelegate
        
        Private onRemoveFirmaSettingsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginLoadFirmaSettingsDelegate As BeginOperationDelegate
        
        Private onEndLoadFirmaSettingsDelegate As EndOperationDelegate
        
        Private onLoadFirmaSettingsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_Politike_New_DTDelegate As BeginOperationDelegate
        
        Private onEndSnimi_Politike_New_DTDelegate As EndOperationDelegate
        
        Private onSnimi_Politike_New_DTCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSnimi_Politike_IzmjeniDelegate As BeginOperationDelegate
        
        Private onEndSnimi_Politike_IzmjeniDelegate As EndOperationDelegate
        
        Private onSnimi_Politike_IzmjeniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPartneri_DajSljedeciBrojDelegate As BeginOperationDelegate
        
        Private onEndPartneri_DajSljedeciBrojDelegate As EndOperationDelegate
        
        Private onPartneri_DajSljedeciBrojCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginStalna_DajSljedeciBrojDelegate As BeginOperationDelegate
        
        Private onEndStalna_DajSljedeciBrojDelegate As EndOperationDelegate
        
        Private onStalna_DajSljedeciBrojCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SS_INV operations start here. Only the first three of them have begin and end
        ''' delegate fields in this declaration.
        ''' </summary>
        Private onBeginSS_INV_DajMiSljedeciBrojDokumentaDelegate As BeginOperationDelegate
        
        Private onEndSS_INV_DajMiSljedeciBrojDokumentaDelegate As EndOperationDelegate
        
        Private onSS_INV_DajMiSljedeciBrojDokumentaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate As BeginOperationDelegate
        
        Private onEndSS_INV_DaLiInventuraSaOvimBrojemVecPostojiDelegate As EndOperationDelegate
        
        Private onSS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginSS_INV_SaveZagDelegate As BeginOperationDelegate
        
        Private onEndSS_INV_SaveZagDelegate As EndOperationDelegate
        
        Private onSS_INV_SaveZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unlike the operations above, SS_INV_KreirajSveStavkeZaInventuru, SS_INV_DeleteZag,
        ''' SS_INV_DeleteSta, SS_INV_SaveSta, Partneri_ImportExcel and Snimi_MojaFirma keep only a
        ''' completion callback as a field here. No begin or end delegate is cached for them in this
        ''' class declaration.
        ''' </summary>
        Private onSS_INV_KreirajSveStavkeZaInventuruCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onSS_INV_DeleteZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onSS_INV_DeleteStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onSS_INV_SaveStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onPartneri_ImportExcelCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onSnimi_MojaFirmaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Public events that report the end of each asynchronous operation, one per operation.
        ''' Callers attach with AddHandler, or with Handles on a WithEvents variable. RaiseEvent on
        ''' an event with no handlers does nothing, so an unsubscribed Completed event silently
        ''' drops that call's outcome, including any error.
        ''' </summary>
        Public Event HelloMiCompleted As System.EventHandler(Of HelloMiCompletedEventArgs)
        
        ''' <summary>
        ''' Each event's args type is specific to its operation. A handler written for one
        ''' operation's args cannot be attached to another operation's event under Option Strict
        ''' unless its parameter type is compatible.
        ''' </summary>
        Public Event Snimi_VrstaNalogaCompleted As System.EventHandler(Of Snimi_VrstaNalogaCompletedEventArgs)
        
        Public Event Brisi_VrstaNalogaCompleted As System.EventHandler(Of Brisi_VrstaNalogaCompletedEventArgs)
        
        Public Event Snimi_ObrJedCompleted As System.EventHandler(Of Snimi_ObrJedCompletedEventArgs)
        
        Public Event Brisi_ObrJedCompleted As System.EventHandler(Of Brisi_ObrJedCompletedEventArgs)
        
        Public Event ObrJed_DodijeliPartnereCompleted As System.EventHandler(Of ObrJed_DodijeliPartnereCompletedEventArgs)
        
        Public Event Snimi_KontaCompleted As System.EventHandler(Of Snimi_KontaCompletedEventArgs)
        
        Public Event Brisi_KontaCompleted As System.EventHandler(Of Brisi_KontaCompletedEventArgs)
        
        Public Event Brisi_OPISCompleted As System.EventHandler(Of Brisi_OPISCompletedEventArgs)
        
        Public Event Snimi_OPISCompleted As System.EventHandler(Of Snimi_OPISCompletedEventArgs)
        
        Public Event Snimi_PartneriCompleted As System.EventHandler(Of Snimi_PartneriCompletedEventArgs)
        
        Public Event Snimi_GradCompleted As System.EventHandler(Of Snimi_GradCompletedEventArgs)
        
        Public Event Brisi_GradCompleted As System.EventHandler(Of Brisi_GradCompletedEventArgs)
        
        Public Event Snimi_KantonCompleted As System.EventHandler(Of Snimi_KantonCompletedEventArgs)
        
        Public Event Brisi_KantonCompleted As System.EventHandler(Of Brisi_KantonCompletedEventArgs)
        
        Public Event Snimi_DrzavaCompleted As System.EventHandler(Of Snimi_DrzavaCompletedEventArgs)
        
        Public Event Brisi_DrzavaCompleted As System.EventHandler(Of Brisi_DrzavaCompletedEventArgs)
        
        Public Event Brisi_PartneriCompleted As System.EventHandler(Of Brisi_PartneriCompletedEventArgs)
        
        Public Event Snimi_TarifeCompleted As System.EventHandler(Of Snimi_TarifeCompletedEventArgs)
        
        Public Event Brisi_TarifeCompleted As System.EventHandler(Of Brisi_TarifeCompletedEventArgs)
        
        Public Event Snimi_CarinskeTarifeCompleted As System.EventHandler(Of Snimi_CarinskeTarifeCompletedEventArgs)
        
        Public Event Brisi_CarinskeTarifeCompleted As System.EventHandler(Of Brisi_CarinskeTarifeCompletedEventArgs)
        
        Public Event Snimi_NapomeneCompleted As System.EventHandler(Of Snimi_NapomeneCompletedEventArgs)
        
        Public Event Brisi_NapomeneCompleted As System.EventHandler(Of Brisi_NapomeneCompletedEventArgs)
        
        Public Event Snimi_NacinPlacanjaCompleted As System.EventHandler(Of Snimi_NacinPlacanjaCompletedEventArgs)
        
        Public Event Brisi_NacinPlacanjaCompleted As System.EventHandler(Of Brisi_NacinPlacanjaCompletedEventArgs)
        
        Public Event Import_KursnaListaCompleted As System.EventHandler(Of Import_KursnaListaCompletedEventArgs)
        
        Public Event Snimi_KursnaListaCompleted As System.EventHandler(Of Snimi_KursnaListaCompletedEventArgs)
        
        Public Event Brisi_KursnaListaCompleted As System.EventHandler(Of Brisi_KursnaListaCompletedEventArgs)
        
        Public Event Kurs_PostojiCompleted As System.EventHandler(Of Kurs_PostojiCompletedEventArgs)
        
        ''' <summary>
        ''' PromjenaSifre_Partneri and the Snimi_Partneri and Brisi_Partneri events are separate.
        ''' Subscribing to one does not notify the others.
        ''' </summary>
        Public Event PromjenaSifre_PartneriCompleted As System.EventHandler(Of PromjenaSifre_PartneriCompletedEventArgs)
        
        Public Event Snimi_PolitikeCompleted As System.EventHandler(Of Snimi_PolitikeCompletedEventArgs)
        
        Public Event Brisi_PolitikeCompleted As System.EventHandler(Of Brisi_PolitikeCompletedEventArgs)
        
        Public Event BrisiSVE_PolitkeCompleted As System.EventHandler(Of BrisiSVE_PolitkeCompletedEventArgs)
        
        Public Event Brisi_Politike_MultipleCompleted As System.EventHandler(Of Brisi_Politike_MultipleCompletedEventArgs)
        
        Public Event Update_Politike_VrijemeDoCompleted As System.EventHandler(Of Update_Politike_VrijemeDoCompletedEventArgs)
        
        Public Event Snimi_TroskoviCompleted As System.EventHandler(Of Snimi_TroskoviCompletedEventArgs)
        
        Public Event Brisi_TroskoviCompleted As System.EventHandler(Of Brisi_TroskoviCompletedEventArgs)
        
        Public Event Snimi_StalnaCompleted As System.EventHandler(Of Snimi_StalnaCompletedEventArgs)
        
        Public Event Brisi_StalnaCompleted As System.EventHandler(Of Brisi_StalnaCompletedEventArgs)
        
        Public Event Snimi_NomGrupeCompleted As System.EventHandler(Of Snimi_NomGrupeCompletedEventArgs)
        
        Public Event Brisi_NomGrupeCompleted As System.EventHandler(Of Brisi_NomGrupeCompletedEventArgs)
        
        Public Event Snimi_SitniCompleted As System.EventHandler(Of Snimi_SitniCompletedEventArgs)
        
        Public Event Brisi_SitniCompleted As System.EventHandler(Of Brisi_SitniCompletedEventArgs)
        
        Public Event PopulateGrid_ReversiCompleted As System.EventHandler(Of PopulateGrid_ReversiCompletedEventArgs)
        
        Public Event Snimi_ReversCompleted As System.EventHandler(Of Snimi_ReversCompletedEventArgs)
        
        Public Event Print_ReversiCompleted As System.EventHandler(Of Print_ReversiCompletedEventArgs)
        
        Public Event ProvjeraBrisanja_DetaljiCompleted As System.EventHandler(Of ProvjeraBrisanja_DetaljiCompletedEventArgs)
        
        ''' <summary>
        ''' These two events use System.ComponentModel.AsyncCompletedEventArgs directly, which
        ''' carries Error, Cancelled and UserState but no result. Their handlers can learn only
        ''' whether the call succeeded, so they should check e.Error and e.Cancelled before treating
        ''' the operation as done.
        ''' </summary>
        Public Event SaveFirmaSettingsCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        Public Event RemoveFirmaSettingsCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' LoadFirmaSettings, unlike the two events above it, has its own args type, so its handler
        ''' receives an operation-specific argument object rather than plain completion status.
        ''' </summary>
        Public Event LoadFirmaSettingsCompleted As System.EventHandler(Of LoadFirmaSettingsCompletedEventArgs)
        
        Public Event Snimi_Politike_New_DTCompleted As System.EventHandler(Of Snimi_Politike_New_DTCompletedEventArgs)
        
        Public Event Snimi_Politike_IzmjeniCompleted As System.EventHandler(Of Snimi_Politike_IzmjeniCompletedEventArgs)
        
        Public Event Partneri_DajSljedeciBrojCompleted As System.EventHandler(Of Partneri_DajSljedeciBrojCompletedEventArgs)
        
        Public Event Stalna_DajSljedeciBrojCompleted As System.EventHandler(Of Stalna_DajSljedeciBrojCompletedEventArgs)
        
        Public Event SS_INV_DajMiSljedeciBrojDokumentaCompleted As System.EventHandler(Of SS_INV_DajMiSljedeciBrojDokumentaCompletedEventArgs)
        
        Public Event SS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompleted As System.EventHandler(Of SS_INV_DaLiInventuraSaOvimBrojemVecPostojiCompletedEventArgs)
        
        Public Event SS_INV_SaveZagCompleted As System.EventHandler(Of SS_INV_SaveZagCompletedEventArgs)
        
        ''' <summary>
        ''' The events for the six operations that keep only a completion callback field are
        ''' declared the same way as the others. Subscribers attach and detach exactly as they do
        ''' for every other operation.
        ''' </summary>
        Public Event SS_INV_KreirajSveStavkeZaInventuruCompleted As System.EventHandler(Of SS_INV_KreirajSveStavkeZaInventuruCompletedEventArgs)
        
        Public Event SS_INV_DeleteZagCompleted As System.EventHandler(Of SS_INV_DeleteZagCompletedEventArgs)
        
        Public Event SS_INV_DeleteStaCompleted As System.EventHandler(Of SS_INV_DeleteStaCompletedEventArgs)
        
        Public Event SS_INV_SaveStaCompleted As System.EventHandler(Of SS_INV_SaveStaCompletedEventArgs)
        
        Public Event Partneri_ImportExcelCompleted As System.EventHandler(Of Partneri_ImportExcelCompletedEventArgs)
        
        ''' <summary>
        ''' An event keeps a reference to each attached handler, and therefore to the object that
        ''' owns it, until RemoveHandler is called or this client becomes unreachable. A form
        ''' attached to a longer-lived client should detach its handlers when it closes.
        ''' </summary>
        Public Event Snimi_MojaFirmaCompleted As System.EventHandler(Of Snimi_MojaFirmaCompletedEventArgs)
        
    End Class
    
End Namespace
