' A client-side proxy for the CloudRMServisi2 WCF service contract. It derives from ClientBase(Of
' ICloudRMServisi2), which owns the channel factory, the channel and its open/close lifecycle, and
' it implements the same contract, so callers can use it as if it were the service. For each
' remote operation it keeps three delegates: a begin step, an end step and a completion callback.
' Together these fit the ClientBase.InvokeAsync pattern: the begin delegate starts the call on the
' channel, the end delegate collects the reply, and the callback is posted back to the
' synchronization context captured when the call began. The constructors only decide how the
' endpoint is found, and the public Completed events are where callers receive asynchronous
' results, so handlers must be attached before a call is started.
Namespace CloudRMServisi2
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' This is the first of the three delegates kept for CjenDobavljaca_PopulateCBO. It
        ''' receives the input values as an Object array, plus an AsyncCallback and a state object,
        ''' and returns an IAsyncResult. The values are passed by position, so the array order must
        ''' match the operation's parameter order.
        ''' </summary>
        Private onBeginCjenDobavljaca_PopulateCBODelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' This delegate completes the call from the IAsyncResult and returns the outputs as an
        ''' Object array. Under InvokeAsync, a service fault or communication error raised here is
        ''' captured into the completion arguments instead of being thrown to the code that started
        ''' the call.
        ''' </summary>
        Private onEndCjenDobavljaca_PopulateCBODelegate As EndOperationDelegate
        
        ''' <summary>
        ''' This callback receives the InvokeAsyncCompletedEventArgs (results, error, cancelled flag
        ''' and user state) on the synchronization context of the thread that started the call. In a
        ''' Windows Forms or WPF caller that is the UI thread, so controls can be updated there
        ''' without extra marshaling.
        ''' </summary>
        Private onCjenDobavljaca_PopulateCBOCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same begin/end/completion set is repeated here for
        ''' KontrolaCijena_PopulateGrid_ZaFakture. InvokeAsync takes all three parts together, so an
        ''' operation added to this client needs all three fields.
        ''' </summary>
        Private onBeginKontrolaCijena_PopulateGrid_ZaFaktureDelegate As BeginOperationDelegate
        
        Private onEndKontrolaCijena_PopulateGrid_ZaFaktureDelegate As EndOperationDelegate
        
        Private onKontrolaCijena_PopulateGrid_ZaFaktureCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_RadniNaloziServisaDelegate As BeginOperationDelegate
        
        Private onEndReport_RadniNaloziServisaDelegate As EndOperationDelegate
        
        Private onReport_RadniNaloziServisaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkulacije_ImportDS_RENNOVELDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_ImportDS_RENNOVELDelegate As EndOperationDelegate
        
        Private onKalkulacije_ImportDS_RENNOVELCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkulacije_ImportDS_GSDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_ImportDS_GSDelegate As EndOperationDelegate
        
        Private onKalkulacije_ImportDS_GSCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The fields hold delegate instances, not results, so several calls to the same operation
        ''' can be in flight on one client at once. Each call's outcome is told apart by the
        ''' userState passed to InvokeAsync, not by these fields.
        ''' </summary>
        Private onBeginRadniNalog_ImportByte_GSDelegate As BeginOperationDelegate
        
        Private onEndRadniNalog_ImportByte_GSDelegate As EndOperationDelegate
        
        Private onRadniNalog_ImportByte_GSCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkulacije_GenerisanjeNaimenovanjaDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_GenerisanjeNaimenovanjaDelegate As EndOperationDelegate
        
        Private onKalkulacije_GenerisanjeNaimenovanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate As EndOperationDelegate
        
        Private onKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_GenerisanjeSkartaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_GenerisanjeSkartaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_GenerisanjeSkartaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridInventureStaByteDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridInventureStaByteDelegate As EndOperationDelegate
        
        Private onPopulateGridInventureStaByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPopulateGridNivelacijeStaByteDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridNivelacijeStaByteDelegate As EndOperationDelegate
        
        Private onPopulateGridNivelacijeStaByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginNarudzbeDobavljaca_WizardStavkiByteDelegate As BeginOperationDelegate
        
        Private onEndNarudzbeDobavljaca_WizardStavkiByteDelegate As EndOperationDelegate
        
        Private onNarudzbeDobavljaca_WizardStavkiByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginNarudzbeDobavljaca_DetaljiZamjenskogDelegate As BeginOperationDelegate
        
        Private onEndNarudzbeDobavljaca_DetaljiZamjenskogDelegate As EndOperationDelegate
        
        Private onNarudzbeDobavljaca_DetaljiZamjenskogCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_UCD_RazduzniListDelegate As BeginOperationDelegate
        
        Private onEndReport_UCD_RazduzniListDelegate As EndOperationDelegate
        
        Private onReport_UCD_RazduzniListCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_UCD_RazduzniListDodatniDelegate As BeginOperationDelegate
        
        Private onEndReport_UCD_RazduzniListDodatniDelegate As EndOperationDelegate
        
        Private onReport_UCD_RazduzniListDodatniCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_UCD_EvidencijaMaterijalaDelegate As BeginOperationDelegate
        
        Private onEndReport_UCD_EvidencijaMaterijalaDelegate As EndOperationDelegate
        
        Private onReport_UCD_EvidencijaMaterijalaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_UCD_FakturaSpecKompProizvodaDelegate As BeginOperationDelegate
        
        Private onEndReport_UCD_FakturaSpecKompProizvodaDelegate As EndOperationDelegate
        
        Private onReport_UCD_FakturaSpecKompProizvodaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_UCD_EvidencijaGotovihDelegate As BeginOperationDelegate
        
        Private onEndReport_UCD_EvidencijaGotovihDelegate As EndOperationDelegate
        
        Private onReport_UCD_EvidencijaGotovihCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_UCD_ObracunCarineKodFaktureDelegate As BeginOperationDelegate
        
        Private onEndReport_UCD_ObracunCarineKodFaktureDelegate As EndOperationDelegate
        
        Private onReport_UCD_ObracunCarineKodFaktureCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_UCD_SkartDelegate As BeginOperationDelegate
        
        Private onEndReport_UCD_SkartDelegate As EndOperationDelegate
        
        Private onReport_UCD_SkartCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUCD_GridPoCarinskimTarifamaDelegate As BeginOperationDelegate
        
        Private onEndUCD_GridPoCarinskimTarifamaDelegate As EndOperationDelegate
        
        Private onUCD_GridPoCarinskimTarifamaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUCD_PrintUlazSpedicijaDelegate As BeginOperationDelegate
        
        Private onEndUCD_PrintUlazSpedicijaDelegate As EndOperationDelegate
        
        Private onUCD_PrintUlazSpedicijaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUCD_PrintKomentarDelegate As BeginOperationDelegate
        
        Private onEndUCD_PrintKomentarDelegate As EndOperationDelegate
        
        Private onUCD_PrintKomentarCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each set must stay paired with its own operation. A begin delegate joined to another
        ''' operation's end delegate would hand the end step an IAsyncResult from a different call,
        ''' and decoding that reply fails.
        ''' </summary>
        Private onBeginKonsolidacijaPomocneEvidencijeDelegate As BeginOperationDelegate
        
        Private onEndKonsolidacijaPomocneEvidencijeDelegate As EndOperationDelegate
        
        Private onKonsolidacijaPomocneEvidencijeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate As BeginOperationDelegate
        
        Private onEndFEFO4_ProvjeraUnesenePomocneEvidencijeDelegate As EndOperationDelegate
        
        Private onFEFO4_ProvjeraUnesenePomocneEvidencijeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate As BeginOperationDelegate
        
        Private onEndFaktServisi_NovaFakturaMP_Od_JednogPredracunaDelegate As EndOperationDelegate
        
        Private onFaktServisi_NovaFakturaMP_Od_JednogPredracunaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktServis_NovaIzKorpeDelegate As BeginOperationDelegate
        
        Private onEndFaktServis_NovaIzKorpeDelegate As EndOperationDelegate
        
        Private onFaktServis_NovaIzKorpeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrintKalkulacijaZbirnoDelegate As BeginOperationDelegate
        
        Private onEndPrintKalkulacijaZbirnoDelegate As EndOperationDelegate
        
        Private onPrintKalkulacijaZbirnoCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFakture_GlobalniPopustDelegate As BeginOperationDelegate
        
        Private onEndFakture_GlobalniPopustDelegate As EndOperationDelegate
        
        Private onFakture_GlobalniPopustCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPredracuni_KontrolaRaspolozivostiArtikalaDelegate As BeginOperationDelegate
        
        Private onEndPredracuni_KontrolaRaspolozivostiArtikalaDelegate As EndOperationDelegate
        
        Private onPredracuni_KontrolaRaspolozivostiArtikalaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFaktureNaciniPlacanja_PivotkontrolaDelegate As BeginOperationDelegate
        
        Private onEndFaktureNaciniPlacanja_PivotkontrolaDelegate As EndOperationDelegate
        
        Private onFaktureNaciniPlacanja_PivotkontrolaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginIKULObrazac_ReportDelegate As BeginOperationDelegate
        
        Private onEndIKULObrazac_ReportDelegate As EndOperationDelegate
        
        Private onIKULObrazac_ReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrintReports_LabeleAkcijskeDelegate As BeginOperationDelegate
        
        Private onEndPrintReports_LabeleAkcijskeDelegate As EndOperationDelegate
        
        Private onPrintReports_LabeleAkcijskeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPrintFaktura_NalogBlagajniDelegate As BeginOperationDelegate
        
        Private onEndPrintFaktura_NalogBlagajniDelegate As EndOperationDelegate
        
        Private onPrintFaktura_NalogBlagajniCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Excel import operations for Kalkulacije, Fakture and the order types each get their
        ''' own set even though their names differ only by prefix. The set is chosen by the
        ''' operation, not by the shape of the data sent.
        ''' </summary>
        Private onBeginKalkulacije_ImportDS_Excel_SimpleDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_ImportDS_Excel_SimpleDelegate As EndOperationDelegate
        
        Private onKalkulacije_ImportDS_Excel_SimpleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFakture_ImportDS_Excel_SimpleDelegate As BeginOperationDelegate
        
        Private onEndFakture_ImportDS_Excel_SimpleDelegate As EndOperationDelegate
        
        Private onFakture_ImportDS_Excel_SimpleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalkulacije_ImportDS_Excel_JalteVexDelegate As BeginOperationDelegate
        
        Private onEndKalkulacije_ImportDS_Excel_JalteVexDelegate As EndOperationDelegate
        
        Private onKalkulacije_ImportDS_Excel_JalteVexCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate As BeginOperationDelegate
        
        Private onEndNarudzbeDobavljaca_ImportDS_Excel_SimpleDelegate As EndOperationDelegate
        
        Private onNarudzbeDobavljaca_ImportDS_Excel_SimpleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginNarudzbeKupaca_ImportDS_Excel_SimpleDelegate As BeginOperationDelegate
        
        Private onEndNarudzbeKupaca_ImportDS_Excel_SimpleDelegate As EndOperationDelegate
        
        Private onNarudzbeKupaca_ImportDS_Excel_SimpleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginOstali_ZamjeniUlazIzlazDelegate As BeginOperationDelegate
        
        Private onEndOstali_ZamjeniUlazIzlazDelegate As EndOperationDelegate
        
        Private onOstali_ZamjeniUlazIzlazCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last begin/end/completion set. Like the others it is private, so callers
        ''' reach Ostali_OdLagera only through the public contract members or an event, never
        ''' through these delegates.
        ''' </summary>
        Private onBeginOstali_OdLageraDelegate As BeginOperationDelegate
        
        Private onEndOstali_OdLageraDelegate As EndOperationDelegate
        
        Private onOstali_OdLageraCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This constructor reads the single client endpoint configured for ICloudRMServisi2 from
        ''' the application configuration. It fails if no such endpoint, or more than one, is
        ''' configured; in that case a named overload is needed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor selects the endpoint element by its name attribute in configuration and
        ''' takes the binding, address and behaviors from that element.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' This constructor keeps the configured binding and behaviors but replaces the address
        ''' with the given string, which lets the server location be chosen at run time. The string
        ''' must be a valid absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This works like the string overload but takes a prepared EndpointAddress, which can also
        ''' carry identity and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This constructor builds the endpoint entirely in code, with no lookup in the
        ''' configuration file. Settings such as message size quotas and timeouts must therefore
        ''' already be set on the binding object passed in.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This event fires when an asynchronous CjenDobavljaca_PopulateCBO call finishes. Handlers
        ''' should check the arguments for an error or cancellation before using any result.
        ''' </summary>
        Public Event CjenDobavljaca_PopulateCBOCompleted As System.EventHandler(Of CjenDobavljaca_PopulateCBOCompletedEventArgs)
        
        ''' <summary>
        ''' Handlers run on the synchronization context of the thread that began the call. If that
        ''' thread blocks waiting for the result, for example a UI thread, the posted completion
        ''' cannot run and the wait never ends.
        ''' </summary>
        Public Event KontrolaCijena_PopulateGrid_ZaFaktureCompleted As System.EventHandler(Of KontrolaCijena_PopulateGrid_ZaFaktureCompletedEventArgs)
        
    End Class
    
End Namespace
