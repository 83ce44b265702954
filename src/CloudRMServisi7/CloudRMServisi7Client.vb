' Wraps a remote service contract as a client object that exposes each remote operation in three
' ways: a blocking call, a Begin/End pair, and an event-based XxxAsync call that reports back
' through an XxxCompleted event. Blocking and Begin/End members forward to the channel held by the
' ClientBase base class. The overloads that take loose parameters pack them into request objects
' and unpack the response objects. The event-based path goes from XxxAsync to
' ClientBase.InvokeAsync, then OnBeginXxx (which unboxes the argument array), then BeginXxx, the
' remote call, OnEndXxx (EndXxx plus a result array), and finally OnXxxCompleted, which raises the
' event. The per-operation delegate fields are the only state this class adds; each is filled on
' the first XxxAsync call and reused afterwards.
Imports System.ComponentModel
Imports System.ServiceModel

Namespace CloudRMServisi7
    
    ''' <summary>
    ''' Derives from ClientBase over the ICloudRMServisi7 contract and also implements that contract
    ''' itself, so an instance can be passed wherever the interface is expected; every interface
    ''' member here forwards to MyBase.Channel. DebuggerStepThrough makes the debugger step over
    ''' these members rather than into them. On top of what ClientBase supplies, the class keeps
    ''' only the cached operation delegates and the Completed events.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRMServisi7Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7)
        Implements LineWin.CloudRMServisi7.ICloudRMServisi7
        
        ''' <summary>
        ''' Cached BeginOperationDelegate pointing at OnBeginPopulateGridZagByte. It stays Nothing
        ''' until the first PopulateGridZagByteAsync call on this instance and is then reused, so
        ''' repeated async calls hand InvokeAsync the same delegate object instead of allocating a
        ''' new one each time.
        ''' </summary>
        Private onBeginPopulateGridZagByteDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Cached EndOperationDelegate pointing at OnEndPopulateGridZagByte. ClientBase.InvokeAsync
        ''' calls it once the remote reply is ready and stores the Object() it returns as the
        ''' Results of the completion arguments.
        ''' </summary>
        Private onEndPopulateGridZagByteDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Cached SendOrPostCallback pointing at OnPopulateGridZagByteCompleted. InvokeAsync posts
        ''' it through the AsyncOperation it creates, so the Completed event runs on the
        ''' SynchronizationContext that was current when PopulateGridZagByteAsync was called (a UI
        ''' thread, for instance), not on the thread that received the reply.
        ''' </summary>
        Private onPopulateGridZagByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin, End and Completed delegate trio for PopulateGridSta. Like the PopulateGridZagByte
        ''' fields, these are assigned only inside PopulateGridStaAsync, once per client instance.
        ''' </summary>
        Private onBeginPopulateGridStaDelegate As BeginOperationDelegate
        
        Private onEndPopulateGridStaDelegate As EndOperationDelegate
        
        Private onPopulateGridStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for DajMiNoviBrojReversa, filled lazily in DajMiNoviBrojReversaAsync. The
        ''' End delegate yields a one-element result array holding the returned String.
        ''' </summary>
        Private onBeginDajMiNoviBrojReversaDelegate As BeginOperationDelegate
        
        Private onEndDajMiNoviBrojReversaDelegate As EndOperationDelegate
        
        Private onDajMiNoviBrojReversaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for LoadZag. LoadZag shares its request and response types with
        ''' PopulateGridSta and LoadSta, but these fields point only at the LoadZag adapters, so the
        ''' three async operations never mix callbacks.
        ''' </summary>
        Private onBeginLoadZagDelegate As BeginOperationDelegate
        
        Private onEndLoadZagDelegate As EndOperationDelegate
        
        Private onLoadZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for LoadSta, assigned on the first LoadStaAsync call and kept for the
        ''' lifetime of the client.
        ''' </summary>
        Private onBeginLoadStaDelegate As BeginOperationDelegate
        
        Private onEndLoadStaDelegate As EndOperationDelegate
        
        Private onLoadStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for DeleteZag; the End adapter they lead to wraps a single String result.
        ''' </summary>
        Private onBeginDeleteZagDelegate As BeginOperationDelegate
        
        Private onEndDeleteZagDelegate As EndOperationDelegate
        
        Private onDeleteZagCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for DeleteSta, following the same fill-once pattern as the DeleteZag
        ''' fields above.
        ''' </summary>
        Private onBeginDeleteStaDelegate As BeginOperationDelegate
        
        Private onEndDeleteStaDelegate As EndOperationDelegate
        
        Private onDeleteStaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for PrintRevers, whose End adapter returns a one-element array holding a
        ''' DataSet.
        ''' </summary>
        Private onBeginPrintReversDelegate As BeginOperationDelegate
        
        Private onEndPrintReversDelegate As EndOperationDelegate
        
        Private onPrintReversCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for PopulateCBOGodina, filled in PopulateCBOGodinaAsync.
        ''' </summary>
        Private onBeginPopulateCBOGodinaDelegate As BeginOperationDelegate
        
        Private onEndPopulateCBOGodinaDelegate As EndOperationDelegate
        
        Private onPopulateCBOGodinaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for Reversi_Zakljuci. Because that operation returns nothing, its End
        ''' adapter returns Nothing and its completion raises plain AsyncCompletedEventArgs.
        ''' </summary>
        Private onBeginReversi_ZakljuciDelegate As BeginOperationDelegate
        
        Private onEndReversi_ZakljuciDelegate As EndOperationDelegate
        
        Private onReversi_ZakljuciCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for Reversi_MRU, the first of several operations here that take FirmaID as
        ''' their only argument.
        ''' </summary>
        Private onBeginReversi_MRUDelegate As BeginOperationDelegate
        
        Private onEndReversi_MRUDelegate As EndOperationDelegate
        
        Private onReversi_MRUCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for UgovoriKupacaDobav_MRU, another single-argument operation returning a
        ''' DataSet.
        ''' </summary>
        Private onBeginUgovoriKupacaDobav_MRUDelegate As BeginOperationDelegate
        
        Private onEndUgovoriKupacaDobav_MRUDelegate As EndOperationDelegate
        
        Private onUgovoriKupacaDobav_MRUCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for LyonessPopulateGridManagement.
        ''' </summary>
        Private onBeginLyonessPopulateGridManagementDelegate As BeginOperationDelegate
        
        Private onEndLyonessPopulateGridManagementDelegate As EndOperationDelegate
        
        Private onLyonessPopulateGridManagementCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for LyonessPopulateGridManagementSve, kept separate from the previous trio
        ''' so each operation's completion raises its own event.
        ''' </summary>
        Private onBeginLyonessPopulateGridManagementSveDelegate As BeginOperationDelegate
        
        Private onEndLyonessPopulateGridManagementSveDelegate As EndOperationDelegate
        
        Private onLyonessPopulateGridManagementSveCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for LyonessSlanjePodataka. Its Begin adapter unpacks six arguments,
        ''' including a Byte() and a DataTable.
        ''' </summary>
        Private onBeginLyonessSlanjePodatakaDelegate As BeginOperationDelegate
        
        Private onEndLyonessSlanjePodatakaDelegate As EndOperationDelegate
        
        Private onLyonessSlanjePodatakaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for LyonessVratiOriginalBrojRacunaZaStorno, with a five-slot argument
        ''' array and a String result.
        ''' </summary>
        Private onBeginLyonessVratiOriginalBrojRacunaZaStornoDelegate As BeginOperationDelegate
        
        Private onEndLyonessVratiOriginalBrojRacunaZaStornoDelegate As EndOperationDelegate
        
        Private onLyonessVratiOriginalBrojRacunaZaStornoCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for LyonessOznaciUpravoPrenesenuFakturu. This is the second operation here
        ''' with no return value, so its completion carries no Results.
        ''' </summary>
        Private onBeginLyonessOznaciUpravoPrenesenuFakturuDelegate As BeginOperationDelegate
        
        Private onEndLyonessOznaciUpravoPrenesenuFakturuDelegate As EndOperationDelegate
        
        Private onLyonessOznaciUpravoPrenesenuFakturuCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for ImportKalkulacija_CloudFaktura, whose argument array includes a
        ''' DataSet at slot 2.
        ''' </summary>
        Private onBeginImportKalkulacija_CloudFakturaDelegate As BeginOperationDelegate
        
        Private onEndImportKalkulacija_CloudFakturaDelegate As EndOperationDelegate
        
        Private onImportKalkulacija_CloudFakturaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for Narudzbe_KontrolniSaCentralnimSkladistem, the only operation here that
        ''' carries a ByRef parameter (sMsg) through the async path.
        ''' </summary>
        Private onBeginNarudzbe_KontrolniSaCentralnimSkladistemDelegate As BeginOperationDelegate
        
        Private onEndNarudzbe_KontrolniSaCentralnimSkladistemDelegate As EndOperationDelegate
        
        Private onNarudzbe_KontrolniSaCentralnimSkladistemCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for Nivelacija_Copy.
        ''' </summary>
        Private onBeginNivelacija_CopyDelegate As BeginOperationDelegate
        
        Private onEndNivelacija_CopyDelegate As EndOperationDelegate
        
        Private onNivelacija_CopyCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for AL_Kontrola_Robno, which takes a Date and returns a DataSet.
        ''' </summary>
        Private onBeginAL_Kontrola_RobnoDelegate As BeginOperationDelegate
        
        Private onEndAL_Kontrola_RobnoDelegate As EndOperationDelegate
        
        Private onAL_Kontrola_RobnoCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for NarOdUg_PopulateGrid.
        ''' </summary>
        Private onBeginNarOdUg_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndNarOdUg_PopulateGridDelegate As EndOperationDelegate
        
        Private onNarOdUg_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for NarOdUg_Snimi, whose argument array is the longest of the
        ''' String-returning operations at eight slots.
        ''' </summary>
        Private onBeginNarOdUg_SnimiDelegate As BeginOperationDelegate
        
        Private onEndNarOdUg_SnimiDelegate As EndOperationDelegate
        
        Private onNarOdUg_SnimiCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate trio for PromjeniStatusPredracuna, the last operation in the class.
        ''' </summary>
        Private onBeginPromjeniStatusPredracunaDelegate As BeginOperationDelegate
        
        Private onEndPromjeniStatusPredracunaDelegate As EndOperationDelegate
        
        Private onPromjeniStatusPredracunaCompletedDelegate As System.Threading.SendOrPostCallback
        
        '''<summary>
        '''Occurs when the PopulateGridZagByte operation completes.
        '''</summary>
        Public Event PopulateGridZagByteCompleted As EventHandler(Of PopulateGridZagByteCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the PopulateGridSta operation completes.
        '''</summary>
        Public Event PopulateGridStaCompleted As EventHandler(Of PopulateGridStaCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the DajMiNoviBrojReversa operation completes.
        '''</summary>
        Public Event DajMiNoviBrojReversaCompleted As EventHandler(Of DajMiNoviBrojReversaCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the LoadZag operation completes.
        '''</summary>
        Public Event LoadZagCompleted As EventHandler(Of LoadZagCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the LoadSta operation completes.
        '''</summary>
        Public Event LoadStaCompleted As EventHandler(Of LoadStaCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the DeleteZag operation completes.
        '''</summary>
        Public Event DeleteZagCompleted As EventHandler(Of DeleteZagCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the DeleteSta operation completes.
        '''</summary>
        Public Event DeleteStaCompleted As EventHandler(Of DeleteStaCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the PrintRevers operation completes.
        '''</summary>
        Public Event PrintReversCompleted As EventHandler(Of PrintReversCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the PopulateCBOGodina operation completes.
        '''</summary>
        Public Event PopulateCBOGodinaCompleted As EventHandler(Of PopulateCBOGodinaCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the Reversi_Zakljuci operation completes.
        '''</summary>
        Public Event Reversi_ZakljuciCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the Reversi_MRU operation completes.
        '''</summary>
        Public Event Reversi_MRUCompleted As EventHandler(Of Reversi_MRUCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the UgovoriKupacaDobav_MRU operation completes.
        '''</summary>
        Public Event UgovoriKupacaDobav_MRUCompleted As EventHandler(Of UgovoriKupacaDobav_MRUCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the LyonessPopulateGridManagement operation completes.
        '''</summary>
        Public Event LyonessPopulateGridManagementCompleted As EventHandler(Of LyonessPopulateGridManagementCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the LyonessPopulateGridManagementSve operation completes.
        '''</summary>
        Public Event LyonessPopulateGridManagementSveCompleted As EventHandler(Of LyonessPopulateGridManagementSveCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the LyonessSlanjePodataka operation completes.
        '''</summary>
        Public Event LyonessSlanjePodatakaCompleted As EventHandler(Of LyonessSlanjePodatakaCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the LyonessVratiOriginalBrojRacunaZaStorno operation completes.
        '''</summary>
        Public Event LyonessVratiOriginalBrojRacunaZaStornoCompleted As EventHandler(Of LyonessVratiOriginalBrojRacunaZaStornoCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the LyonessOznaciUpravoPrenesenuFakturu operation completes.
        '''</summary>
        Public Event LyonessOznaciUpravoPrenesenuFakturuCompleted As EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the ImportKalkulacija_CloudFaktura operation completes.
        '''</summary>
        Public Event ImportKalkulacija_CloudFakturaCompleted As EventHandler(Of ImportKalkulacija_CloudFakturaCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the Narudzbe_KontrolniSaCentralnimSkladistem operation completes.
        '''</summary>
        Public Event Narudzbe_KontrolniSaCentralnimSkladistemCompleted As EventHandler(Of Narudzbe_KontrolniSaCentralnimSkladistemCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the Nivelacija_Copy operation completes.
        '''</summary>
        Public Event Nivelacija_CopyCompleted As EventHandler(Of Nivelacija_CopyCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the AL_Kontrola_Robno operation completes.
        '''</summary>
        Public Event AL_Kontrola_RobnoCompleted As EventHandler(Of AL_Kontrola_RobnoCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the NarOdUg_PopulateGrid operation completes.
        '''</summary>
        Public Event NarOdUg_PopulateGridCompleted As EventHandler(Of NarOdUg_PopulateGridCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the NarOdUg_Snimi operation completes.
        '''</summary>
        Public Event NarOdUg_SnimiCompleted As EventHandler(Of NarOdUg_SnimiCompletedEventArgs)
        
        '''<summary>
        '''Occurs when the PromjeniStatusPredracuna operation completes.
        '''</summary>
        Public Event PromjeniStatusPredracunaCompleted As EventHandler(Of PromjeniStatusPredracunaCompletedEventArgs)
        
        '''<summary>
        '''Initializes a new instance of the <see cref="CloudRMServisi7Client"/> class.
        '''</summary>
        Public Sub New()
            ' Reads the endpoint for ICloudRMServisi7 from the application configuration file.
            ' ClientBase throws InvalidOperationException when it finds no matching endpoint, or
            ' more than one, because it cannot choose between them.
            MyBase.New
        End Sub
        
        '''<summary>
        '''Initializes a new instance of the <see cref="CloudRMServisi7Client"/> class.
        '''</summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects the client endpoint whose name attribute equals endpointConfigurationName,
            ' taking binding, behaviors and address from that configuration entry.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<summary>
        '''Initializes a new instance of the <see cref="CloudRMServisi7Client"/> class.
        '''</summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Uses the same named configuration entry, but parses the string as a URI that
            ' replaces the configured address; binding and behaviors still come from
            ' configuration. A string that is not a valid URI fails here, while the
            ' EndpointAddress is being built.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<summary>
        '''Initializes a new instance of the <see cref="CloudRMServisi7Client"/> class.
        '''</summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but takes a ready EndpointAddress, which can also carry
            ' an identity and headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<summary>
        '''Initializes a new instance of the <see cref="CloudRMServisi7Client"/> class.
        '''</summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Does not read the configuration file: the binding and address passed in fully
            ' describe the endpoint, which fits code that builds its binding at run time.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-contract form taking the whole PopulateZagRequeest and returning the whole
        ''' RobnoResponseByte. ClientBase opens the channel on first use, so the first call on a new
        ''' client also pays for opening it. EditorBrowsable Advanced hides this overload from
        ''' default IntelliSense, so callers normally see the loose-argument overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridZagByte(ByVal request As LineWin.CloudRMServisi7.PopulateZagRequeest) As LineWin.CloudRMServisi7.RobnoResponseByte Implements LineWin.CloudRMServisi7.ICloudRMServisi7.PopulateGridZagByte
            Return MyBase.Channel.PopulateGridZagByte(request)
        End Function
        
        ''' <summary>
        ''' Loose-argument form: it packs seven values into a PopulateZagRequeest, calls the
        ''' message-contract form, and splits the RobnoResponseByte into the returned Byte() plus
        ''' the IsZip and Odgovor outputs. OutAttribute marks those two as output-only, so any value
        ''' the caller puts in them is never read.
        ''' </summary>
        Public Function PopulateGridZagByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            ' Builds a new request object on each call, so no request state is shared between
            ' calls on the same client.
            Dim inValue As LineWin.CloudRMServisi7.PopulateZagRequeest = New LineWin.CloudRMServisi7.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' The call blocks until the reply or a fault arrives. If it throws, the assignments
            ' below are never reached and IsZip and Odgovor keep the caller's previous values.
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).PopulateGridZagByte(inValue)
            ' The outputs are copied before Bajtovi is returned. A Nothing reply would make these
            ' property reads throw NullReferenceException.
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            ' Returns the array the reply holds. Only the separate IsZip flag tells the caller
            ' whether the bytes are compressed, and this method does not act on that flag itself.
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Starts the message-contract call without blocking. The callback runs when the reply is
        ''' ready, and asyncState comes back through IAsyncResult.AsyncState. The IAsyncResult must
        ''' later be passed to EndPopulateGridZagByte on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridZagByte(ByVal request As LineWin.CloudRMServisi7.PopulateZagRequeest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginPopulateGridZagByte
            Return MyBase.Channel.BeginPopulateGridZagByte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin overload with loose arguments. It builds the same PopulateZagRequeest as the
        ''' blocking overload and starts the call through the interface. The reply is not unpacked
        ''' here; the End overload with ByRef outputs does that.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridZagByte(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi7.PopulateZagRequeest = New LineWin.CloudRMServisi7.PopulateZagRequeest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).BeginPopulateGridZagByte(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by either BeginPopulateGridZagByte overload and returns the
        ''' whole reply. Faults and communication errors from the remote call are thrown here, not
        ''' at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridZagByte(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi7.RobnoResponseByte Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndPopulateGridZagByte
            Return MyBase.Channel.EndPopulateGridZagByte(result)
        End Function
        
        ''' <summary>
        ''' End counterpart of the loose-argument Begin. It finishes the call through the interface
        ''' and spreads RobnoResponseByte into IsZip, Odgovor and the returned bytes, with the same
        ''' shape as the blocking overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridZagByte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).EndPopulateGridZagByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Adapter with the BeginOperationDelegate signature that InvokeAsync requires. It reads
        ''' the Object() built in PopulateGridZagByteAsync by position, so the index order must
        ''' match that array exactly. For example, {"A", 5, "K", 3, 1, 2, "u"} yields FirmaID "A",
        ''' Godina 5, Konto "K", Mjesec 3, VD 1, Vrsta 2 and Juzer "u".
        ''' </summary>
        Private Function OnBeginPopulateGridZagByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array was built from parameters of exactly these types, so each CType here only
            ' unboxes the value that was boxed when the array was created.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Godina As Short = CType(inValues(1),Short)
            Dim Konto As String = CType(inValues(2),String)
            Dim Mjesec As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Vrsta As Short = CType(inValues(5),Short)
            Dim Juzer As String = CType(inValues(6),String)
            Return Me.BeginPopulateGridZagByte(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' EndOperationDelegate adapter. It ends the call and flattens the three outputs into one
        ''' Object() ordered {IsZip, Odgovor, bytes}. ClientBase stores that array as e.Results and
        ''' it goes unchanged to PopulateGridZagByteCompletedEventArgs, so reordering it changes
        ''' which value sits at each position. If the End call throws, ClientBase catches the
        ''' exception and reports it as e.Error instead.
        ''' </summary>
        Private Function OnEndPopulateGridZagByte(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns default(T), here False and Nothing, so both
            ' locals are assigned before being passed ByRef. The End call overwrites them on
            ' success.
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndPopulateGridZagByte(result, IsZip, Odgovor)
            Return New Object() {IsZip, Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Callback that InvokeAsync posts to the captured context. ClientBase passes its
        ''' InvokeAsyncCompletedEventArgs as state, which is why the cast below succeeds.
        ''' </summary>
        Private Sub OnPopulateGridZagByteCompleted(ByVal state As Object)
            ' PopulateGridZagByteCompletedEvent is the hidden backing delegate VB creates for the
            ' event. With no handler attached it is Nothing, and the result is dropped without
            ' building event arguments.
            If (Not (Me.PopulateGridZagByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState in the operation's typed event
                ' arguments. UserState is the value given to PopulateGridZagByteAsync, which lets
                ' handlers tell overlapping calls apart.
                RaiseEvent PopulateGridZagByteCompleted(Me, New PopulateGridZagByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PopulateGridZagByte operation.
        '''</summary>
        Public Sub PopulateGridZagByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
            ' Passes Nothing as userState, so completions of calls started through this overload
            ' cannot be told apart by UserState.
            Me.PopulateGridZagByteAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PopulateGridZagByte operation.
        '''</summary>
        Public Sub PopulateGridZagByteAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
            ' Each cached delegate is assigned only while it is still Nothing; later calls skip
            ' the assignment. Two threads arriving together would both assign the same method, so
            ' the race only repeats identical work.
            If (Me.onBeginPopulateGridZagByteDelegate Is Nothing) Then
                Me.onBeginPopulateGridZagByteDelegate = AddressOf Me.OnBeginPopulateGridZagByte
            End If
            If (Me.onEndPopulateGridZagByteDelegate Is Nothing) Then
                Me.onEndPopulateGridZagByteDelegate = AddressOf Me.OnEndPopulateGridZagByte
            End If
            If (Me.onPopulateGridZagByteCompletedDelegate Is Nothing) Then
                Me.onPopulateGridZagByteCompletedDelegate = AddressOf Me.OnPopulateGridZagByteCompleted
            End If
            ' Boxes the arguments in the order OnBeginPopulateGridZagByte reads them and hands
            ' everything to ClientBase.InvokeAsync. InvokeAsync creates an AsyncOperation for
            ' userState, calls the Begin delegate, and on completion calls the End delegate and
            ' posts the Completed callback. This method returns at once; results arrive only
            ' through PopulateGridZagByteCompleted.
            MyBase.InvokeAsync(Me.onBeginPopulateGridZagByteDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridZagByteDelegate, Me.onPopulateGridZagByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form taking a PopulateStaRequest and returning a RobnoResponse. LoadZag
        ''' and LoadSta use the same two types, so a change to either type affects all three
        ''' operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridSta(ByVal request As LineWin.CloudRMServisi7.PopulateStaRequest) As LineWin.CloudRMServisi7.RobnoResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.PopulateGridSta
            Return MyBase.Channel.PopulateGridSta(request)
        End Function
        
        ''' <summary>
        ''' Blocking loose-argument call that wraps FirmaID and ZagID in a PopulateStaRequest. It
        ''' returns the reply's retDT table and copies sMessage to the output parameter. For
        ''' example, PopulateGridSta("A", 15, msg) sends ZagID 15 and returns retDT while msg
        ''' receives the reply's sMessage.
        ''' </summary>
        Public Function PopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi7.PopulateStaRequest = New LineWin.CloudRMServisi7.PopulateStaRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' Makes one synchronous call through the interface. sMessage is written only after the
            ' call returns, so on an exception the caller's variable keeps its earlier value.
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).PopulateGridSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Starts the message-contract call without blocking; pass its IAsyncResult to
        ''' EndPopulateGridSta(IAsyncResult) to get the RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridSta(ByVal request As LineWin.CloudRMServisi7.PopulateStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginPopulateGridSta
            Return MyBase.Channel.BeginPopulateGridSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument Begin that packs the request the same way as the blocking overload. Pair
        ''' it with the two-argument EndPopulateGridSta to read the table and the message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi7.PopulateStaRequest = New LineWin.CloudRMServisi7.PopulateStaRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).BeginPopulateGridSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a PopulateGridSta call and returns the raw RobnoResponse; a service fault is
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi7.RobnoResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndPopulateGridSta
            Return MyBase.Channel.EndPopulateGridSta(result)
        End Function
        
        ''' <summary>
        ''' Finishes the call and splits the RobnoResponse into the returned DataTable and the
        ''' sMessage output, matching the blocking overload's shape.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).EndPopulateGridSta(result)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Reads the two-slot array built in PopulateGridStaAsync: slot 0 is FirmaID and slot 1 is
        ''' the Integer ZagID. For example, {"A", 15} starts a call for ZagID 15.
        ''' </summary>
        Private Function OnBeginPopulateGridSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPopulateGridSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, table}, with the output value first and the return value last, the
        ''' same layout OnEndPopulateGridZagByte uses. PopulateGridStaCompletedEventArgs receives
        ''' this array as it is.
        ''' </summary>
        Private Function OnEndPopulateGridSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndPopulateGridSta(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridStaCompleted on the context captured by PopulateGridStaAsync, and
        ''' only when at least one handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridStaCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridStaCompleted(Me, New PopulateGridStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PopulateGridSta operation.
        '''</summary>
        Public Sub PopulateGridStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Starts the call with Nothing as userState.
            Me.PopulateGridStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PopulateGridSta operation.
        '''</summary>
        Public Sub PopulateGridStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' Fills the three cached PopulateGridSta delegates the first time this method runs on
            ' an instance.
            If (Me.onBeginPopulateGridStaDelegate Is Nothing) Then
                Me.onBeginPopulateGridStaDelegate = AddressOf Me.OnBeginPopulateGridSta
            End If
            If (Me.onEndPopulateGridStaDelegate Is Nothing) Then
                Me.onEndPopulateGridStaDelegate = AddressOf Me.OnEndPopulateGridSta
            End If
            If (Me.onPopulateGridStaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridStaCompletedDelegate = AddressOf Me.OnPopulateGridStaCompleted
            End If
            ' Boxes FirmaID and ZagID in the order OnBeginPopulateGridSta unpacks them, then
            ' returns immediately; the reply comes back only through PopulateGridStaCompleted.
            MyBase.InvokeAsync(Me.onBeginPopulateGridStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndPopulateGridStaDelegate, Me.onPopulateGridStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Plain-parameter operation with no request or response wrapper, so the interface method
        ''' itself is the public blocking call and returns the channel's String directly.
        ''' </summary>
        Public Function DajMiNoviBrojReversa(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.DajMiNoviBrojReversa
            Return MyBase.Channel.DajMiNoviBrojReversa(Firma, skladiste, godinaDokumenta)
        End Function
        
        ''' <summary>
        ''' Begin with the same three arguments plus callback and state. No separate loose-argument
        ''' overload exists because there is nothing to pack or unpack.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDajMiNoviBrojReversa(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginDajMiNoviBrojReversa
            Return MyBase.Channel.BeginDajMiNoviBrojReversa(Firma, skladiste, godinaDokumenta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String from a call started by BeginDajMiNoviBrojReversa; faults raised by
        ''' the remote call are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDajMiNoviBrojReversa(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndDajMiNoviBrojReversa
            Return MyBase.Channel.EndDajMiNoviBrojReversa(result)
        End Function
        
        ''' <summary>
        ''' Unpacks {Firma, skladiste, godinaDokumenta}. Both numeric slots hold Shorts, so a call
        ''' with skladiste 4 and godinaDokumenta 9 arrives as boxed Shorts 4 and 9 and is restored
        ''' unchanged.
        ''' </summary>
        Private Function OnBeginDajMiNoviBrojReversa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim skladiste As Short = CType(inValues(1),Short)
            Dim godinaDokumenta As Short = CType(inValues(2),Short)
            Return Me.BeginDajMiNoviBrojReversa(Firma, skladiste, godinaDokumenta, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-value result: the String is wrapped in a one-element array that
        ''' DajMiNoviBrojReversaCompletedEventArgs receives as Results.
        ''' </summary>
        Private Function OnEndDajMiNoviBrojReversa(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDajMiNoviBrojReversa(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for DajMiNoviBrojReversa. When no handler is subscribed it does
        ''' nothing, so the returned String is discarded.
        ''' </summary>
        Private Sub OnDajMiNoviBrojReversaCompleted(ByVal state As Object)
            If (Not (Me.DajMiNoviBrojReversaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent DajMiNoviBrojReversaCompleted(Me, New DajMiNoviBrojReversaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the DajMiNoviBrojReversa operation.
        '''</summary>
        Public Sub DajMiNoviBrojReversaAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short)
            ' Overload without userState; it forwards Nothing.
            Me.DajMiNoviBrojReversaAsync(Firma, skladiste, godinaDokumenta, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the DajMiNoviBrojReversa operation.
        '''</summary>
        Public Sub DajMiNoviBrojReversaAsync(ByVal Firma As String, ByVal skladiste As Short, ByVal godinaDokumenta As Short, ByVal userState As Object)
            ' First-use initialisation of the three DajMiNoviBrojReversa delegates.
            If (Me.onBeginDajMiNoviBrojReversaDelegate Is Nothing) Then
                Me.onBeginDajMiNoviBrojReversaDelegate = AddressOf Me.OnBeginDajMiNoviBrojReversa
            End If
            If (Me.onEndDajMiNoviBrojReversaDelegate Is Nothing) Then
                Me.onEndDajMiNoviBrojReversaDelegate = AddressOf Me.OnEndDajMiNoviBrojReversa
            End If
            If (Me.onDajMiNoviBrojReversaCompletedDelegate Is Nothing) Then
                Me.onDajMiNoviBrojReversaCompletedDelegate = AddressOf Me.OnDajMiNoviBrojReversaCompleted
            End If
            ' The array order Firma, skladiste, godinaDokumenta must match the indexes read in
            ' OnBeginDajMiNoviBrojReversa.
            MyBase.InvokeAsync(Me.onBeginDajMiNoviBrojReversaDelegate, New Object() {Firma, skladiste, godinaDokumenta}, Me.onEndDajMiNoviBrojReversaDelegate, Me.onDajMiNoviBrojReversaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of LoadZag. It takes the same PopulateStaRequest as
        ''' PopulateGridSta but goes to the channel's LoadZag operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadZag(ByVal request As LineWin.CloudRMServisi7.PopulateStaRequest) As LineWin.CloudRMServisi7.RobnoResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.LoadZag
            Return MyBase.Channel.LoadZag(request)
        End Function
        
        ''' <summary>
        ''' Blocking loose-argument LoadZag. It has the same packing and unpacking as
        ''' PopulateGridSta: FirmaID and ZagID go in, and the reply's retDT table and sMessage come
        ''' out.
        ''' </summary>
        Public Function LoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi7.PopulateStaRequest = New LineWin.CloudRMServisi7.PopulateStaRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' Single blocking call through the interface. On failure nothing below runs and
            ' sMessage is left untouched.
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).LoadZag(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Starts the message-contract LoadZag without blocking; finish it with EndLoadZag on this
        ''' client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZag(ByVal request As LineWin.CloudRMServisi7.PopulateStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginLoadZag
            Return MyBase.Channel.BeginLoadZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument Begin that builds a PopulateStaRequest from FirmaID and ZagID before
        ''' starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZag(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi7.PopulateStaRequest = New LineWin.CloudRMServisi7.PopulateStaRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).BeginLoadZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the raw RobnoResponse of a finished LoadZag call and rethrows any fault from the
        ''' remote side.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi7.RobnoResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndLoadZag
            Return MyBase.Channel.EndLoadZag(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the finished call into the DataTable result and the sMessage output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).EndLoadZag(result)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Restores FirmaID from slot 0 and the Integer ZagID from slot 1 of the array built in
        ''' LoadZagAsync.
        ''' </summary>
        Private Function OnBeginLoadZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLoadZag(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces {sMessage, table} for LoadZagCompletedEventArgs, message first and table
        ''' second.
        ''' </summary>
        Private Function OnEndLoadZag(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndLoadZag(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises LoadZagCompleted with the typed arguments; the check skips the work when nothing
        ''' is subscribed.
        ''' </summary>
        Private Sub OnLoadZagCompleted(ByVal state As Object)
            If (Not (Me.LoadZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadZagCompleted(Me, New LoadZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LoadZag operation.
        '''</summary>
        Public Sub LoadZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Convenience form that forwards Nothing as userState.
            Me.LoadZagAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LoadZag operation.
        '''</summary>
        Public Sub LoadZagAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' Assigns the LoadZag delegates once per client.
            If (Me.onBeginLoadZagDelegate Is Nothing) Then
                Me.onBeginLoadZagDelegate = AddressOf Me.OnBeginLoadZag
            End If
            If (Me.onEndLoadZagDelegate Is Nothing) Then
                Me.onEndLoadZagDelegate = AddressOf Me.OnEndLoadZag
            End If
            If (Me.onLoadZagCompletedDelegate Is Nothing) Then
                Me.onLoadZagCompletedDelegate = AddressOf Me.OnLoadZagCompleted
            End If
            ' Starts LoadZag asynchronously; the caller gets control back immediately and receives
            ' the result through LoadZagCompleted.
            MyBase.InvokeAsync(Me.onBeginLoadZagDelegate, New Object() {FirmaID, ZagID}, Me.onEndLoadZagDelegate, Me.onLoadZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of LoadSta, the third operation built on PopulateStaRequest and
        ''' RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadSta(ByVal request As LineWin.CloudRMServisi7.PopulateStaRequest) As LineWin.CloudRMServisi7.RobnoResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.LoadSta
            Return MyBase.Channel.LoadSta(request)
        End Function
        
        ''' <summary>
        ''' Blocking loose-argument LoadSta. It returns retDT and writes sMessage, exactly as
        ''' LoadZag and PopulateGridSta do.
        ''' </summary>
        Public Function LoadSta(ByVal FirmaID As String, ByVal ZagID As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi7.PopulateStaRequest = New LineWin.CloudRMServisi7.PopulateStaRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            ' One synchronous round trip; sMessage is assigned only when the call succeeds.
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).LoadSta(inValue)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the message-contract LoadSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadSta(ByVal request As LineWin.CloudRMServisi7.PopulateStaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginLoadSta
            Return MyBase.Channel.BeginLoadSta(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument Begin; it wraps FirmaID and ZagID in a request before starting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadSta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi7.PopulateStaRequest = New LineWin.CloudRMServisi7.PopulateStaRequest()
            inValue.FirmaID = FirmaID
            inValue.ZagID = ZagID
            Return CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).BeginLoadSta(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes LoadSta and returns the whole RobnoResponse; remote faults surface here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi7.RobnoResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndLoadSta
            Return MyBase.Channel.EndLoadSta(result)
        End Function
        
        ''' <summary>
        ''' Completes LoadSta and returns the table, with the message in the ByRef output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi7.RobnoResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).EndLoadSta(result)
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Slot 0 holds FirmaID and slot 1 the Integer ZagID, in the order LoadStaAsync packs them.
        ''' </summary>
        Private Function OnBeginLoadSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginLoadSta(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, table} for LoadStaCompletedEventArgs.
        ''' </summary>
        Private Function OnEndLoadSta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndLoadSta(result, sMessage)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for LoadSta; it raises LoadStaCompleted only if a handler exists.
        ''' </summary>
        Private Sub OnLoadStaCompleted(ByVal state As Object)
            If (Not (Me.LoadStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadStaCompleted(Me, New LoadStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LoadSta operation.
        '''</summary>
        Public Sub LoadStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Starts LoadSta with no userState.
            Me.LoadStaAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LoadSta operation.
        '''</summary>
        Public Sub LoadStaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' Lazily creates the cached LoadSta delegates.
            If (Me.onBeginLoadStaDelegate Is Nothing) Then
                Me.onBeginLoadStaDelegate = AddressOf Me.OnBeginLoadSta
            End If
            If (Me.onEndLoadStaDelegate Is Nothing) Then
                Me.onEndLoadStaDelegate = AddressOf Me.OnEndLoadSta
            End If
            If (Me.onLoadStaCompletedDelegate Is Nothing) Then
                Me.onLoadStaCompletedDelegate = AddressOf Me.OnLoadStaCompleted
            End If
            ' Passes FirmaID and ZagID, boxed, to InvokeAsync along with the LoadSta delegates and
            ' userState.
            MyBase.InvokeAsync(Me.onBeginLoadStaDelegate, New Object() {FirmaID, ZagID}, Me.onEndLoadStaDelegate, Me.onLoadStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking DeleteZag with plain parameters. It returns the channel's String unchanged and
        ''' does not interpret it.
        ''' </summary>
        Public Function DeleteZag(ByVal FirmaID As String, ByVal iID As Integer) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.DeleteZag
            Return MyBase.Channel.DeleteZag(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of DeleteZag with callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteZag(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginDeleteZag
            Return MyBase.Channel.BeginDeleteZag(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes DeleteZag and returns its String; a fault from the remote call is thrown from
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteZag(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndDeleteZag
            Return MyBase.Channel.EndDeleteZag(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID (slot 0) and the Integer iID (slot 1); for example, {"A", 42} deletes by
        ''' iID 42.
        ''' </summary>
        Private Function OnBeginDeleteZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginDeleteZag(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply in a one-element array for DeleteZagCompletedEventArgs.
        ''' </summary>
        Private Function OnEndDeleteZag(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDeleteZag(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises DeleteZagCompleted on the caller's captured context when a handler is attached.
        ''' </summary>
        Private Sub OnDeleteZagCompleted(ByVal state As Object)
            If (Not (Me.DeleteZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteZagCompleted(Me, New DeleteZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the DeleteZag operation.
        '''</summary>
        Public Sub DeleteZagAsync(ByVal FirmaID As String, ByVal iID As Integer)
            ' Forwards to the userState overload with Nothing.
            Me.DeleteZagAsync(FirmaID, iID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the DeleteZag operation.
        '''</summary>
        Public Sub DeleteZagAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            ' Assigns the DeleteZag delegates on first use only.
            If (Me.onBeginDeleteZagDelegate Is Nothing) Then
                Me.onBeginDeleteZagDelegate = AddressOf Me.OnBeginDeleteZag
            End If
            If (Me.onEndDeleteZagDelegate Is Nothing) Then
                Me.onEndDeleteZagDelegate = AddressOf Me.OnEndDeleteZag
            End If
            If (Me.onDeleteZagCompletedDelegate Is Nothing) Then
                Me.onDeleteZagCompletedDelegate = AddressOf Me.OnDeleteZagCompleted
            End If
            ' Queues DeleteZag through InvokeAsync; the argument order must match
            ' OnBeginDeleteZag.
            MyBase.InvokeAsync(Me.onBeginDeleteZagDelegate, New Object() {FirmaID, iID}, Me.onEndDeleteZagDelegate, Me.onDeleteZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking DeleteSta with the same parameter shape as DeleteZag but a different channel
        ''' operation.
        ''' </summary>
        Public Function DeleteSta(ByVal FirmaID As String, ByVal iID As Integer) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.DeleteSta
            Return MyBase.Channel.DeleteSta(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of DeleteSta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteSta(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginDeleteSta
            Return MyBase.Channel.BeginDeleteSta(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of a finished DeleteSta and rethrows any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteSta(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndDeleteSta
            Return MyBase.Channel.EndDeleteSta(result)
        End Function
        
        ''' <summary>
        ''' Restores FirmaID and the Integer iID from the two-slot array built in DeleteStaAsync.
        ''' </summary>
        Private Function OnBeginDeleteSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginDeleteSta(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array containing the String reply.
        ''' </summary>
        Private Function OnEndDeleteSta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndDeleteSta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises DeleteStaCompleted only when subscribed.
        ''' </summary>
        Private Sub OnDeleteStaCompleted(ByVal state As Object)
            If (Not (Me.DeleteStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteStaCompleted(Me, New DeleteStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the DeleteSta operation.
        '''</summary>
        Public Sub DeleteStaAsync(ByVal FirmaID As String, ByVal iID As Integer)
            ' Overload that supplies Nothing as userState.
            Me.DeleteStaAsync(FirmaID, iID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the DeleteSta operation.
        '''</summary>
        Public Sub DeleteStaAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            ' Fills the cached DeleteSta delegates once.
            If (Me.onBeginDeleteStaDelegate Is Nothing) Then
                Me.onBeginDeleteStaDelegate = AddressOf Me.OnBeginDeleteSta
            End If
            If (Me.onEndDeleteStaDelegate Is Nothing) Then
                Me.onEndDeleteStaDelegate = AddressOf Me.OnEndDeleteSta
            End If
            If (Me.onDeleteStaCompletedDelegate Is Nothing) Then
                Me.onDeleteStaCompletedDelegate = AddressOf Me.OnDeleteStaCompleted
            End If
            ' Starts DeleteSta through InvokeAsync and returns at once.
            MyBase.InvokeAsync(Me.onBeginDeleteStaDelegate, New Object() {FirmaID, iID}, Me.onEndDeleteStaDelegate, Me.onDeleteStaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking PrintRevers that returns the DataSet produced by the channel call.
        ''' </summary>
        Public Function PrintRevers(ByVal FirmaID As String, ByVal iID As Integer) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.PrintRevers
            Return MyBase.Channel.PrintRevers(FirmaID, iID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of PrintRevers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrintRevers(ByVal FirmaID As String, ByVal iID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginPrintRevers
            Return MyBase.Channel.BeginPrintRevers(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes PrintRevers and returns its DataSet; remote errors are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrintRevers(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndPrintRevers
            Return MyBase.Channel.EndPrintRevers(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID and the Integer iID from the argument array.
        ''' </summary>
        Private Function OnBeginPrintRevers(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim iID As Integer = CType(inValues(1),Integer)
            Return Me.BeginPrintRevers(FirmaID, iID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet in a one-element array so PrintReversCompletedEventArgs can expose it
        ''' through Results.
        ''' </summary>
        Private Function OnEndPrintRevers(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrintRevers(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintReversCompleted if any handler is subscribed.
        ''' </summary>
        Private Sub OnPrintReversCompleted(ByVal state As Object)
            If (Not (Me.PrintReversCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintReversCompleted(Me, New PrintReversCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PrintRevers operation.
        '''</summary>
        Public Sub PrintReversAsync(ByVal FirmaID As String, ByVal iID As Integer)
            ' Starts PrintRevers without userState.
            Me.PrintReversAsync(FirmaID, iID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PrintRevers operation.
        '''</summary>
        Public Sub PrintReversAsync(ByVal FirmaID As String, ByVal iID As Integer, ByVal userState As Object)
            ' Creates the PrintRevers delegates on the first async call.
            If (Me.onBeginPrintReversDelegate Is Nothing) Then
                Me.onBeginPrintReversDelegate = AddressOf Me.OnBeginPrintRevers
            End If
            If (Me.onEndPrintReversDelegate Is Nothing) Then
                Me.onEndPrintReversDelegate = AddressOf Me.OnEndPrintRevers
            End If
            If (Me.onPrintReversCompletedDelegate Is Nothing) Then
                Me.onPrintReversCompletedDelegate = AddressOf Me.OnPrintReversCompleted
            End If
            ' Passes FirmaID and iID to InvokeAsync in the order OnBeginPrintRevers expects.
            MyBase.InvokeAsync(Me.onBeginPrintReversDelegate, New Object() {FirmaID, iID}, Me.onEndPrintReversDelegate, Me.onPrintReversCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking PopulateCBOGodina that takes two Strings and returns a DataSet from the
        ''' channel.
        ''' </summary>
        Public Function PopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.PopulateCBOGodina
            Return MyBase.Channel.PopulateCBOGodina(firmaID, Jezik)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of PopulateCBOGodina.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginPopulateCBOGodina
            Return MyBase.Channel.BeginPopulateCBOGodina(firmaID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes PopulateCBOGodina and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndPopulateCBOGodina
            Return MyBase.Channel.EndPopulateCBOGodina(result)
        End Function
        
        ''' <summary>
        ''' Both slots are Strings: slot 0 is firmaID and slot 1 is Jezik. Swapping them in
        ''' PopulateCBOGodinaAsync would still compile but would send the values in reversed roles.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodina(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Return Me.BeginPopulateCBOGodina(firmaID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array holding the DataSet.
        ''' </summary>
        Private Function OnEndPopulateCBOGodina(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodina(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateCBOGodinaCompleted on the captured context when subscribed.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaCompleted(Me, New PopulateCBOGodinaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PopulateCBOGodina operation.
        '''</summary>
        Public Sub PopulateCBOGodinaAsync(ByVal firmaID As String, ByVal Jezik As String)
            ' Forwards with Nothing as userState.
            Me.PopulateCBOGodinaAsync(firmaID, Jezik, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PopulateCBOGodina operation.
        '''</summary>
        Public Sub PopulateCBOGodinaAsync(ByVal firmaID As String, ByVal Jezik As String, ByVal userState As Object)
            ' One-time creation of the PopulateCBOGodina delegates.
            If (Me.onBeginPopulateCBOGodinaDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaDelegate = AddressOf Me.OnBeginPopulateCBOGodina
            End If
            If (Me.onEndPopulateCBOGodinaDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaDelegate = AddressOf Me.OnEndPopulateCBOGodina
            End If
            If (Me.onPopulateCBOGodinaCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaCompleted
            End If
            ' Queues the call; the order {firmaID, Jezik} matches the indexes read in
            ' OnBeginPopulateCBOGodina.
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaDelegate, New Object() {firmaID, Jezik}, Me.onEndPopulateCBOGodinaDelegate, Me.onPopulateCBOGodinaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with no return value. The caller learns of success only because no
        ''' exception is thrown.
        ''' </summary>
        Public Sub Reversi_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer) Implements LineWin.CloudRMServisi7.ICloudRMServisi7.Reversi_Zakljuci
            MyBase.Channel.Reversi_Zakljuci(FirmaID, ZagID)
        End Sub
        
        ''' <summary>
        ''' Non-blocking start of Reversi_Zakljuci.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReversi_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginReversi_Zakljuci
            Return MyBase.Channel.BeginReversi_Zakljuci(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends Reversi_Zakljuci; its only visible effect here is rethrowing a fault from the
        ''' remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndReversi_Zakljuci(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndReversi_Zakljuci
            MyBase.Channel.EndReversi_Zakljuci(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks FirmaID and the Integer ZagID.
        ''' </summary>
        Private Function OnBeginReversi_Zakljuci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Return Me.BeginReversi_Zakljuci(FirmaID, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End only to observe completion or failure. It returns Nothing because there are no
        ''' results; an exception here reaches the handler as e.Error.
        ''' </summary>
        Private Function OnEndReversi_Zakljuci(ByVal result As System.IAsyncResult) As Object()
            Me.EndReversi_Zakljuci(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Uses the plain AsyncCompletedEventArgs because the operation returns nothing, so
        ''' e.Results is ignored.
        ''' </summary>
        Private Sub OnReversi_ZakljuciCompleted(ByVal state As Object)
            If (Not (Me.Reversi_ZakljuciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are all the handler receives; there is no result
                ' property to read.
                RaiseEvent Reversi_ZakljuciCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Reversi_Zakljuci operation.
        '''</summary>
        Public Sub Reversi_ZakljuciAsync(ByVal FirmaID As String, ByVal ZagID As Integer)
            ' Starts Reversi_Zakljuci with no userState.
            Me.Reversi_ZakljuciAsync(FirmaID, ZagID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Reversi_Zakljuci operation.
        '''</summary>
        Public Sub Reversi_ZakljuciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal userState As Object)
            ' Lazily assigns the Reversi_Zakljuci delegates.
            If (Me.onBeginReversi_ZakljuciDelegate Is Nothing) Then
                Me.onBeginReversi_ZakljuciDelegate = AddressOf Me.OnBeginReversi_Zakljuci
            End If
            If (Me.onEndReversi_ZakljuciDelegate Is Nothing) Then
                Me.onEndReversi_ZakljuciDelegate = AddressOf Me.OnEndReversi_Zakljuci
            End If
            If (Me.onReversi_ZakljuciCompletedDelegate Is Nothing) Then
                Me.onReversi_ZakljuciCompletedDelegate = AddressOf Me.OnReversi_ZakljuciCompleted
            End If
            ' Queues Reversi_Zakljuci; completion is signalled only through
            ' Reversi_ZakljuciCompleted.
            MyBase.InvokeAsync(Me.onBeginReversi_ZakljuciDelegate, New Object() {FirmaID, ZagID}, Me.onEndReversi_ZakljuciDelegate, Me.onReversi_ZakljuciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking single-argument call returning a DataSet for the given FirmaID.
        ''' </summary>
        Public Function Reversi_MRU(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.Reversi_MRU
            Return MyBase.Channel.Reversi_MRU(FirmaID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with FirmaID, callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReversi_MRU(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginReversi_MRU
            Return MyBase.Channel.BeginReversi_MRU(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes Reversi_MRU and returns its DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReversi_MRU(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndReversi_MRU
            Return MyBase.Channel.EndReversi_MRU(result)
        End Function
        
        ''' <summary>
        ''' The argument array has one slot, so only index 0 is read.
        ''' </summary>
        Private Function OnBeginReversi_MRU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginReversi_MRU(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet for Reversi_MRUCompletedEventArgs.
        ''' </summary>
        Private Function OnEndReversi_MRU(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndReversi_MRU(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Reversi_MRUCompleted when at least one handler is attached.
        ''' </summary>
        Private Sub OnReversi_MRUCompleted(ByVal state As Object)
            If (Not (Me.Reversi_MRUCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent Reversi_MRUCompleted(Me, New Reversi_MRUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Reversi_MRU operation.
        '''</summary>
        Public Sub Reversi_MRUAsync(ByVal FirmaID As String)
            ' Single-argument convenience overload passing Nothing as userState.
            Me.Reversi_MRUAsync(FirmaID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Reversi_MRU operation.
        '''</summary>
        Public Sub Reversi_MRUAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' First-use assignment of the Reversi_MRU delegates.
            If (Me.onBeginReversi_MRUDelegate Is Nothing) Then
                Me.onBeginReversi_MRUDelegate = AddressOf Me.OnBeginReversi_MRU
            End If
            If (Me.onEndReversi_MRUDelegate Is Nothing) Then
                Me.onEndReversi_MRUDelegate = AddressOf Me.OnEndReversi_MRU
            End If
            If (Me.onReversi_MRUCompletedDelegate Is Nothing) Then
                Me.onReversi_MRUCompletedDelegate = AddressOf Me.OnReversi_MRUCompleted
            End If
            ' Boxes FirmaID alone and hands it to InvokeAsync.
            MyBase.InvokeAsync(Me.onBeginReversi_MRUDelegate, New Object() {FirmaID}, Me.onEndReversi_MRUDelegate, Me.onReversi_MRUCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking single-argument call returning the channel's DataSet.
        ''' </summary>
        Public Function UgovoriKupacaDobav_MRU(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.UgovoriKupacaDobav_MRU
            Return MyBase.Channel.UgovoriKupacaDobav_MRU(FirmaID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of UgovoriKupacaDobav_MRU.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUgovoriKupacaDobav_MRU(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginUgovoriKupacaDobav_MRU
            Return MyBase.Channel.BeginUgovoriKupacaDobav_MRU(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes UgovoriKupacaDobav_MRU and returns the DataSet, rethrowing remote faults.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUgovoriKupacaDobav_MRU(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndUgovoriKupacaDobav_MRU
            Return MyBase.Channel.EndUgovoriKupacaDobav_MRU(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from the one-slot array.
        ''' </summary>
        Private Function OnBeginUgovoriKupacaDobav_MRU(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginUgovoriKupacaDobav_MRU(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet in a one-element array.
        ''' </summary>
        Private Function OnEndUgovoriKupacaDobav_MRU(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUgovoriKupacaDobav_MRU(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises UgovoriKupacaDobav_MRUCompleted if anyone listens.
        ''' </summary>
        Private Sub OnUgovoriKupacaDobav_MRUCompleted(ByVal state As Object)
            If (Not (Me.UgovoriKupacaDobav_MRUCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent UgovoriKupacaDobav_MRUCompleted(Me, New UgovoriKupacaDobav_MRUCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the UgovoriKupacaDobav_MRU operation.
        '''</summary>
        Public Sub UgovoriKupacaDobav_MRUAsync(ByVal FirmaID As String)
            ' Forwards with no userState.
            Me.UgovoriKupacaDobav_MRUAsync(FirmaID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the UgovoriKupacaDobav_MRU operation.
        '''</summary>
        Public Sub UgovoriKupacaDobav_MRUAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Creates the UgovoriKupacaDobav_MRU delegates once.
            If (Me.onBeginUgovoriKupacaDobav_MRUDelegate Is Nothing) Then
                Me.onBeginUgovoriKupacaDobav_MRUDelegate = AddressOf Me.OnBeginUgovoriKupacaDobav_MRU
            End If
            If (Me.onEndUgovoriKupacaDobav_MRUDelegate Is Nothing) Then
                Me.onEndUgovoriKupacaDobav_MRUDelegate = AddressOf Me.OnEndUgovoriKupacaDobav_MRU
            End If
            If (Me.onUgovoriKupacaDobav_MRUCompletedDelegate Is Nothing) Then
                Me.onUgovoriKupacaDobav_MRUCompletedDelegate = AddressOf Me.OnUgovoriKupacaDobav_MRUCompleted
            End If
            ' Queues the call and returns immediately.
            MyBase.InvokeAsync(Me.onBeginUgovoriKupacaDobav_MRUDelegate, New Object() {FirmaID}, Me.onEndUgovoriKupacaDobav_MRUDelegate, Me.onUgovoriKupacaDobav_MRUCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking single-argument call returning a DataSet.
        ''' </summary>
        Public Function LyonessPopulateGridManagement(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.LyonessPopulateGridManagement
            Return MyBase.Channel.LyonessPopulateGridManagement(FirmaID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with FirmaID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLyonessPopulateGridManagement(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginLyonessPopulateGridManagement
            Return MyBase.Channel.BeginLyonessPopulateGridManagement(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of a finished LyonessPopulateGridManagement call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLyonessPopulateGridManagement(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndLyonessPopulateGridManagement
            Return MyBase.Channel.EndLyonessPopulateGridManagement(result)
        End Function
        
        ''' <summary>
        ''' Reads the single FirmaID slot.
        ''' </summary>
        Private Function OnBeginLyonessPopulateGridManagement(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginLyonessPopulateGridManagement(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet result.
        ''' </summary>
        Private Function OnEndLyonessPopulateGridManagement(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndLyonessPopulateGridManagement(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LyonessPopulateGridManagementCompleted when subscribed.
        ''' </summary>
        Private Sub OnLyonessPopulateGridManagementCompleted(ByVal state As Object)
            If (Not (Me.LyonessPopulateGridManagementCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent LyonessPopulateGridManagementCompleted(Me, New LyonessPopulateGridManagementCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessPopulateGridManagement operation.
        '''</summary>
        Public Sub LyonessPopulateGridManagementAsync(ByVal FirmaID As String)
            ' Forwards with Nothing as userState.
            Me.LyonessPopulateGridManagementAsync(FirmaID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessPopulateGridManagement operation.
        '''</summary>
        Public Sub LyonessPopulateGridManagementAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Fills the cached delegates on first use.
            If (Me.onBeginLyonessPopulateGridManagementDelegate Is Nothing) Then
                Me.onBeginLyonessPopulateGridManagementDelegate = AddressOf Me.OnBeginLyonessPopulateGridManagement
            End If
            If (Me.onEndLyonessPopulateGridManagementDelegate Is Nothing) Then
                Me.onEndLyonessPopulateGridManagementDelegate = AddressOf Me.OnEndLyonessPopulateGridManagement
            End If
            If (Me.onLyonessPopulateGridManagementCompletedDelegate Is Nothing) Then
                Me.onLyonessPopulateGridManagementCompletedDelegate = AddressOf Me.OnLyonessPopulateGridManagementCompleted
            End If
            ' Starts the call through InvokeAsync.
            MyBase.InvokeAsync(Me.onBeginLyonessPopulateGridManagementDelegate, New Object() {FirmaID}, Me.onEndLyonessPopulateGridManagementDelegate, Me.onLyonessPopulateGridManagementCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same signature as LyonessPopulateGridManagement but bound to a
        ''' separate channel operation and a separate event.
        ''' </summary>
        Public Function LyonessPopulateGridManagementSve(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.LyonessPopulateGridManagementSve
            Return MyBase.Channel.LyonessPopulateGridManagementSve(FirmaID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of LyonessPopulateGridManagementSve.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLyonessPopulateGridManagementSve(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginLyonessPopulateGridManagementSve
            Return MyBase.Channel.BeginLyonessPopulateGridManagementSve(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns its DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLyonessPopulateGridManagementSve(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndLyonessPopulateGridManagementSve
            Return MyBase.Channel.EndLyonessPopulateGridManagementSve(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from slot 0.
        ''' </summary>
        Private Function OnBeginLyonessPopulateGridManagementSve(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginLyonessPopulateGridManagementSve(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array holding the DataSet.
        ''' </summary>
        Private Function OnEndLyonessPopulateGridManagementSve(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndLyonessPopulateGridManagementSve(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LyonessPopulateGridManagementSveCompleted rather than the similarly named event
        ''' above, so handlers for the two calls stay separate.
        ''' </summary>
        Private Sub OnLyonessPopulateGridManagementSveCompleted(ByVal state As Object)
            If (Not (Me.LyonessPopulateGridManagementSveCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent LyonessPopulateGridManagementSveCompleted(Me, New LyonessPopulateGridManagementSveCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessPopulateGridManagementSve operation.
        '''</summary>
        Public Sub LyonessPopulateGridManagementSveAsync(ByVal FirmaID As String)
            ' Overload with no userState.
            Me.LyonessPopulateGridManagementSveAsync(FirmaID, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessPopulateGridManagementSve operation.
        '''</summary>
        Public Sub LyonessPopulateGridManagementSveAsync(ByVal FirmaID As String, ByVal userState As Object)
            ' Lazily assigns the Sve delegates.
            If (Me.onBeginLyonessPopulateGridManagementSveDelegate Is Nothing) Then
                Me.onBeginLyonessPopulateGridManagementSveDelegate = AddressOf Me.OnBeginLyonessPopulateGridManagementSve
            End If
            If (Me.onEndLyonessPopulateGridManagementSveDelegate Is Nothing) Then
                Me.onEndLyonessPopulateGridManagementSveDelegate = AddressOf Me.OnEndLyonessPopulateGridManagementSve
            End If
            If (Me.onLyonessPopulateGridManagementSveCompletedDelegate Is Nothing) Then
                Me.onLyonessPopulateGridManagementSveCompletedDelegate = AddressOf Me.OnLyonessPopulateGridManagementSveCompleted
            End If
            ' Queues LyonessPopulateGridManagementSve asynchronously.
            MyBase.InvokeAsync(Me.onBeginLyonessPopulateGridManagementSveDelegate, New Object() {FirmaID}, Me.onEndLyonessPopulateGridManagementSveDelegate, Me.onLyonessPopulateGridManagementSveCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form: sends a whole LyonessReq and returns a whole LyonessResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LyonessSlanjePodataka(ByVal request As LineWin.CloudRMServisi7.LyonessReq) As LineWin.CloudRMServisi7.LyonessResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.LyonessSlanjePodataka
            Return MyBase.Channel.LyonessSlanjePodataka(request)
        End Function
        
        ''' <summary>
        ''' Loose-argument blocking form. It copies six values into a new LyonessReq, sends it, and
        ''' returns only sOdgovor from the reply; no other part of the LyonessResponse reaches the
        ''' caller.
        ''' </summary>
        Public Function LyonessSlanjePodataka(ByVal FirmaID As String, ByVal LyonessID As String, ByVal data() As Byte, ByVal batchFajl As String, ByVal brojPonavljanja As Short, ByVal kljuceviDT As System.Data.DataTable) As String
            Dim inValue As LineWin.CloudRMServisi7.LyonessReq = New LineWin.CloudRMServisi7.LyonessReq()
            inValue.FirmaID = FirmaID
            inValue.LyonessID = LyonessID
            inValue.data = data
            inValue.batchFajl = batchFajl
            inValue.brojPonavljanja = brojPonavljanja
            inValue.kljuceviDT = kljuceviDT
            ' Goes through the interface so the request-object overload is used; the call blocks
            ' until the service answers or fails.
            Dim retVal As LineWin.CloudRMServisi7.LyonessResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).LyonessSlanjePodataka(inValue)
            ' A Nothing reply would make this read throw NullReferenceException; otherwise the
            ' String is returned unchanged.
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Starts the message-contract call without blocking. Its result must be finished through
        ''' the interface's EndLyonessSlanjePodataka, which this class implements under a prefixed
        ''' name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLyonessSlanjePodataka(ByVal request As LineWin.CloudRMServisi7.LyonessReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginLyonessSlanjePodataka
            Return MyBase.Channel.BeginLyonessSlanjePodataka(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Loose-argument Begin that builds the LyonessReq exactly as the blocking overload does
        ''' before starting the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLyonessSlanjePodataka(ByVal FirmaID As String, ByVal LyonessID As String, ByVal data() As Byte, ByVal batchFajl As String, ByVal brojPonavljanja As Short, ByVal kljuceviDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi7.LyonessReq = New LineWin.CloudRMServisi7.LyonessReq()
            inValue.FirmaID = FirmaID
            inValue.LyonessID = LyonessID
            inValue.data = data
            inValue.batchFajl = batchFajl
            inValue.brojPonavljanja = brojPonavljanja
            inValue.kljuceviDT = kljuceviDT
            Return CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).BeginLyonessSlanjePodataka(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Implements the interface's EndLyonessSlanjePodataka under a prefixed name. VB cannot
        ''' overload on return type alone, and the public EndLyonessSlanjePodataka below has the
        ''' same single IAsyncResult parameter but returns String. Calls made through the interface
        ''' still land here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CloudRMServisi7_ICloudRMServisi7_EndLyonessSlanjePodataka(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi7.LyonessResponse Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndLyonessSlanjePodataka
            Return MyBase.Channel.EndLyonessSlanjePodataka(result)
        End Function
        
        ''' <summary>
        ''' Public End for callers of the class. It finishes the call and reduces the
        ''' LyonessResponse to its sOdgovor String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLyonessSlanjePodataka(ByVal result As System.IAsyncResult) As String
            ' The interface cast is required here: without it, a call by this name would resolve
            ' to this same String-returning method and recurse, instead of reaching the prefixed
            ' implementation.
            Dim retVal As LineWin.CloudRMServisi7.LyonessResponse = CType(Me,LineWin.CloudRMServisi7.ICloudRMServisi7).EndLyonessSlanjePodataka(result)
            Return retVal.sOdgovor
        End Function
        
        ''' <summary>
        ''' Unpacks the six-slot array from LyonessSlanjePodatakaAsync. The slot order is FirmaID,
        ''' LyonessID, data, batchFajl, brojPonavljanja, kljuceviDT.
        ''' </summary>
        Private Function OnBeginLyonessSlanjePodataka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim LyonessID As String = CType(inValues(1),String)
            ' The Byte() is taken from the array by reference; the cast does not duplicate the
            ' array.
            Dim data() As Byte = CType(inValues(2),Byte())
            Dim batchFajl As String = CType(inValues(3),String)
            Dim brojPonavljanja As Short = CType(inValues(4),Short)
            ' kljuceviDT is a reference type, so the same DataTable object the caller passed is
            ' forwarded to Begin.
            Dim kljuceviDT As System.Data.DataTable = CType(inValues(5),System.Data.DataTable)
            Return Me.BeginLyonessSlanjePodataka(FirmaID, LyonessID, data, batchFajl, brojPonavljanja, kljuceviDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the sOdgovor String in a one-element array for
        ''' LyonessSlanjePodatakaCompletedEventArgs.
        ''' </summary>
        Private Function OnEndLyonessSlanjePodataka(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLyonessSlanjePodataka(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LyonessSlanjePodatakaCompleted on the captured context when a handler exists.
        ''' </summary>
        Private Sub OnLyonessSlanjePodatakaCompleted(ByVal state As Object)
            If (Not (Me.LyonessSlanjePodatakaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent LyonessSlanjePodatakaCompleted(Me, New LyonessSlanjePodatakaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessSlanjePodataka operation.
        '''</summary>
        Public Sub LyonessSlanjePodatakaAsync(ByVal FirmaID As String, ByVal LyonessID As String, ByVal data() As Byte, ByVal batchFajl As String, ByVal brojPonavljanja As Short, ByVal kljuceviDT As System.Data.DataTable)
            ' Forwards all six arguments with Nothing as userState.
            Me.LyonessSlanjePodatakaAsync(FirmaID, LyonessID, data, batchFajl, brojPonavljanja, kljuceviDT, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessSlanjePodataka operation.
        '''</summary>
        Public Sub LyonessSlanjePodatakaAsync(ByVal FirmaID As String, ByVal LyonessID As String, ByVal data() As Byte, ByVal batchFajl As String, ByVal brojPonavljanja As Short, ByVal kljuceviDT As System.Data.DataTable, ByVal userState As Object)
            ' Creates the LyonessSlanjePodataka delegates on first use.
            If (Me.onBeginLyonessSlanjePodatakaDelegate Is Nothing) Then
                Me.onBeginLyonessSlanjePodatakaDelegate = AddressOf Me.OnBeginLyonessSlanjePodataka
            End If
            If (Me.onEndLyonessSlanjePodatakaDelegate Is Nothing) Then
                Me.onEndLyonessSlanjePodatakaDelegate = AddressOf Me.OnEndLyonessSlanjePodataka
            End If
            If (Me.onLyonessSlanjePodatakaCompletedDelegate Is Nothing) Then
                Me.onLyonessSlanjePodatakaCompletedDelegate = AddressOf Me.OnLyonessSlanjePodatakaCompleted
            End If
            ' The boxed order here must match the indexes in OnBeginLyonessSlanjePodataka. Moving
            ' data and batchFajl, for instance, would make its casts fail at run time.
            MyBase.InvokeAsync(Me.onBeginLyonessSlanjePodatakaDelegate, New Object() {FirmaID, LyonessID, data, batchFajl, brojPonavljanja, kljuceviDT}, Me.onEndLyonessSlanjePodatakaDelegate, Me.onLyonessSlanjePodatakaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with five plain parameters, returning a String.
        ''' </summary>
        Public Function LyonessVratiOriginalBrojRacunaZaStorno(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal BF As String, ByVal Segment As Short) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.LyonessVratiOriginalBrojRacunaZaStorno
            Return MyBase.Channel.LyonessVratiOriginalBrojRacunaZaStorno(FirmaID, Prodavnica, Kasa, BF, Segment)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with the same five arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLyonessVratiOriginalBrojRacunaZaStorno(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal BF As String, ByVal Segment As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginLyonessVratiOriginalBrojRacunaZaStorno
            Return MyBase.Channel.BeginLyonessVratiOriginalBrojRacunaZaStorno(FirmaID, Prodavnica, Kasa, BF, Segment, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns its String, rethrowing remote faults.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLyonessVratiOriginalBrojRacunaZaStorno(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndLyonessVratiOriginalBrojRacunaZaStorno
            Return MyBase.Channel.EndLyonessVratiOriginalBrojRacunaZaStorno(result)
        End Function
        
        ''' <summary>
        ''' Unpacks five slots: FirmaID, Prodavnica, Kasa, BF and Segment. The three numeric slots
        ''' are Shorts; for example, {"A", 3, 7, "x", 1} restores Prodavnica 3, Kasa 7 and Segment
        ''' 1.
        ''' </summary>
        Private Function OnBeginLyonessVratiOriginalBrojRacunaZaStorno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Prodavnica As Short = CType(inValues(1),Short)
            Dim Kasa As Short = CType(inValues(2),Short)
            Dim BF As String = CType(inValues(3),String)
            Dim Segment As Short = CType(inValues(4),Short)
            Return Me.BeginLyonessVratiOriginalBrojRacunaZaStorno(FirmaID, Prodavnica, Kasa, BF, Segment, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element array containing the String reply.
        ''' </summary>
        Private Function OnEndLyonessVratiOriginalBrojRacunaZaStorno(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndLyonessVratiOriginalBrojRacunaZaStorno(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises LyonessVratiOriginalBrojRacunaZaStornoCompleted only when subscribed.
        ''' </summary>
        Private Sub OnLyonessVratiOriginalBrojRacunaZaStornoCompleted(ByVal state As Object)
            If (Not (Me.LyonessVratiOriginalBrojRacunaZaStornoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent LyonessVratiOriginalBrojRacunaZaStornoCompleted(Me, New LyonessVratiOriginalBrojRacunaZaStornoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessVratiOriginalBrojRacunaZaStorno operation.
        '''</summary>
        Public Sub LyonessVratiOriginalBrojRacunaZaStornoAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal BF As String, ByVal Segment As Short)
            ' Forwards with Nothing as userState.
            Me.LyonessVratiOriginalBrojRacunaZaStornoAsync(FirmaID, Prodavnica, Kasa, BF, Segment, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessVratiOriginalBrojRacunaZaStorno operation.
        '''</summary>
        Public Sub LyonessVratiOriginalBrojRacunaZaStornoAsync(ByVal FirmaID As String, ByVal Prodavnica As Short, ByVal Kasa As Short, ByVal BF As String, ByVal Segment As Short, ByVal userState As Object)
            ' Lazily creates the three delegates.
            If (Me.onBeginLyonessVratiOriginalBrojRacunaZaStornoDelegate Is Nothing) Then
                Me.onBeginLyonessVratiOriginalBrojRacunaZaStornoDelegate = AddressOf Me.OnBeginLyonessVratiOriginalBrojRacunaZaStorno
            End If
            If (Me.onEndLyonessVratiOriginalBrojRacunaZaStornoDelegate Is Nothing) Then
                Me.onEndLyonessVratiOriginalBrojRacunaZaStornoDelegate = AddressOf Me.OnEndLyonessVratiOriginalBrojRacunaZaStorno
            End If
            If (Me.onLyonessVratiOriginalBrojRacunaZaStornoCompletedDelegate Is Nothing) Then
                Me.onLyonessVratiOriginalBrojRacunaZaStornoCompletedDelegate = AddressOf Me.OnLyonessVratiOriginalBrojRacunaZaStornoCompleted
            End If
            ' Queues the call with the five boxed arguments in the order OnBegin reads them.
            MyBase.InvokeAsync(Me.onBeginLyonessVratiOriginalBrojRacunaZaStornoDelegate, New Object() {FirmaID, Prodavnica, Kasa, BF, Segment}, Me.onEndLyonessVratiOriginalBrojRacunaZaStornoDelegate, Me.onLyonessVratiOriginalBrojRacunaZaStornoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with six parameters and no return value; success is signalled only by the
        ''' absence of an exception.
        ''' </summary>
        Public Sub LyonessOznaciUpravoPrenesenuFakturu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal stvarniDatumSlanja As Date, ByVal dobijeniBrojRacuna As String, ByVal segmenT As Short, ByVal isStorno As Boolean) Implements LineWin.CloudRMServisi7.ICloudRMServisi7.LyonessOznaciUpravoPrenesenuFakturu
            MyBase.Channel.LyonessOznaciUpravoPrenesenuFakturu(FirmaID, ZagID, stvarniDatumSlanja, dobijeniBrojRacuna, segmenT, isStorno)
        End Sub
        
        ''' <summary>
        ''' Non-blocking start with the six arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLyonessOznaciUpravoPrenesenuFakturu(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal stvarniDatumSlanja As Date, ByVal dobijeniBrojRacuna As String, ByVal segmenT As Short, ByVal isStorno As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginLyonessOznaciUpravoPrenesenuFakturu
            Return MyBase.Channel.BeginLyonessOznaciUpravoPrenesenuFakturu(FirmaID, ZagID, stvarniDatumSlanja, dobijeniBrojRacuna, segmenT, isStorno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call; a fault from the service is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndLyonessOznaciUpravoPrenesenuFakturu(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndLyonessOznaciUpravoPrenesenuFakturu
            MyBase.Channel.EndLyonessOznaciUpravoPrenesenuFakturu(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks six slots: FirmaID, ZagID, stvarniDatumSlanja, dobijeniBrojRacuna, segmenT and
        ''' isStorno.
        ''' </summary>
        Private Function OnBeginLyonessOznaciUpravoPrenesenuFakturu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' The Date arrives boxed and is unboxed as it was packed, so no time-zone or format
            ' conversion happens here.
            Dim stvarniDatumSlanja As Date = CType(inValues(2),Date)
            Dim dobijeniBrojRacuna As String = CType(inValues(3),String)
            Dim segmenT As Short = CType(inValues(4),Short)
            Dim isStorno As Boolean = CType(inValues(5),Boolean)
            Return Me.BeginLyonessOznaciUpravoPrenesenuFakturu(FirmaID, ZagID, stvarniDatumSlanja, dobijeniBrojRacuna, segmenT, isStorno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Calls End only to complete the call and surface errors. It returns Nothing because the
        ''' operation yields no value.
        ''' </summary>
        Private Function OnEndLyonessOznaciUpravoPrenesenuFakturu(ByVal result As System.IAsyncResult) As Object()
            Me.EndLyonessOznaciUpravoPrenesenuFakturu(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Like Reversi_Zakljuci, completion is reported with plain AsyncCompletedEventArgs and no
        ''' results.
        ''' </summary>
        Private Sub OnLyonessOznaciUpravoPrenesenuFakturuCompleted(ByVal state As Object)
            If (Not (Me.LyonessOznaciUpravoPrenesenuFakturuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent LyonessOznaciUpravoPrenesenuFakturuCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessOznaciUpravoPrenesenuFakturu operation.
        '''</summary>
        Public Sub LyonessOznaciUpravoPrenesenuFakturuAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal stvarniDatumSlanja As Date, ByVal dobijeniBrojRacuna As String, ByVal segmenT As Short, ByVal isStorno As Boolean)
            ' Overload that forwards Nothing as userState.
            Me.LyonessOznaciUpravoPrenesenuFakturuAsync(FirmaID, ZagID, stvarniDatumSlanja, dobijeniBrojRacuna, segmenT, isStorno, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the LyonessOznaciUpravoPrenesenuFakturu operation.
        '''</summary>
        Public Sub LyonessOznaciUpravoPrenesenuFakturuAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal stvarniDatumSlanja As Date, ByVal dobijeniBrojRacuna As String, ByVal segmenT As Short, ByVal isStorno As Boolean, ByVal userState As Object)
            ' Assigns the delegates on first use.
            If (Me.onBeginLyonessOznaciUpravoPrenesenuFakturuDelegate Is Nothing) Then
                Me.onBeginLyonessOznaciUpravoPrenesenuFakturuDelegate = AddressOf Me.OnBeginLyonessOznaciUpravoPrenesenuFakturu
            End If
            If (Me.onEndLyonessOznaciUpravoPrenesenuFakturuDelegate Is Nothing) Then
                Me.onEndLyonessOznaciUpravoPrenesenuFakturuDelegate = AddressOf Me.OnEndLyonessOznaciUpravoPrenesenuFakturu
            End If
            If (Me.onLyonessOznaciUpravoPrenesenuFakturuCompletedDelegate Is Nothing) Then
                Me.onLyonessOznaciUpravoPrenesenuFakturuCompletedDelegate = AddressOf Me.OnLyonessOznaciUpravoPrenesenuFakturuCompleted
            End If
            ' Queues the call through InvokeAsync with the six boxed values.
            MyBase.InvokeAsync(Me.onBeginLyonessOznaciUpravoPrenesenuFakturuDelegate, New Object() {FirmaID, ZagID, stvarniDatumSlanja, dobijeniBrojRacuna, segmenT, isStorno}, Me.onEndLyonessOznaciUpravoPrenesenuFakturuDelegate, Me.onLyonessOznaciUpravoPrenesenuFakturuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking seven parameters, among them a DataSet, and returning a String.
        ''' Here SkladID is a Short, unlike the Integer SkladID of Nivelacija_Copy and
        ''' NarOdUg_Snimi.
        ''' </summary>
        Public Function ImportKalkulacija_CloudFaktura(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.ImportKalkulacija_CloudFaktura
            Return MyBase.Channel.ImportKalkulacija_CloudFaktura(FirmaID, ZagID, DS, SkladID, VS, myGNC, myGZ)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with all seven arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportKalkulacija_CloudFaktura(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginImportKalkulacija_CloudFaktura
            Return MyBase.Channel.BeginImportKalkulacija_CloudFaktura(FirmaID, ZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String result of a finished call, rethrowing any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportKalkulacija_CloudFaktura(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndImportKalkulacija_CloudFaktura
            Return MyBase.Channel.EndImportKalkulacija_CloudFaktura(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, ZagID, DS, SkladID, VS, myGNC and myGZ by position from the seven-slot
        ''' array.
        ''' </summary>
        Private Function OnBeginImportKalkulacija_CloudFaktura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            Return Me.BeginImportKalkulacija_CloudFaktura(FirmaID, ZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String result for ImportKalkulacija_CloudFakturaCompletedEventArgs.
        ''' </summary>
        Private Function OnEndImportKalkulacija_CloudFaktura(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportKalkulacija_CloudFaktura(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises ImportKalkulacija_CloudFakturaCompleted on the captured context if subscribed.
        ''' </summary>
        Private Sub OnImportKalkulacija_CloudFakturaCompleted(ByVal state As Object)
            If (Not (Me.ImportKalkulacija_CloudFakturaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportKalkulacija_CloudFakturaCompleted(Me, New ImportKalkulacija_CloudFakturaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the ImportKalkulacija_CloudFaktura operation.
        '''</summary>
        Public Sub ImportKalkulacija_CloudFakturaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            ' Forwards with no userState.
            Me.ImportKalkulacija_CloudFakturaAsync(FirmaID, ZagID, DS, SkladID, VS, myGNC, myGZ, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the ImportKalkulacija_CloudFaktura operation.
        '''</summary>
        Public Sub ImportKalkulacija_CloudFakturaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            ' Creates the cached delegates once.
            If (Me.onBeginImportKalkulacija_CloudFakturaDelegate Is Nothing) Then
                Me.onBeginImportKalkulacija_CloudFakturaDelegate = AddressOf Me.OnBeginImportKalkulacija_CloudFaktura
            End If
            If (Me.onEndImportKalkulacija_CloudFakturaDelegate Is Nothing) Then
                Me.onEndImportKalkulacija_CloudFakturaDelegate = AddressOf Me.OnEndImportKalkulacija_CloudFaktura
            End If
            If (Me.onImportKalkulacija_CloudFakturaCompletedDelegate Is Nothing) Then
                Me.onImportKalkulacija_CloudFakturaCompletedDelegate = AddressOf Me.OnImportKalkulacija_CloudFakturaCompleted
            End If
            ' Boxes the seven arguments in OnBegin order and starts the call.
            MyBase.InvokeAsync(Me.onBeginImportKalkulacija_CloudFakturaDelegate, New Object() {FirmaID, ZagID, DS, SkladID, VS, myGNC, myGZ}, Me.onEndImportKalkulacija_CloudFakturaDelegate, Me.onImportKalkulacija_CloudFakturaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call whose sMsg is ByRef. After it returns, the caller's variable holds
        ''' whatever value the channel wrote back, and the DataSet is the return value.
        ''' </summary>
        Public Function Narudzbe_KontrolniSaCentralnimSkladistem(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaDobavljaca As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal DaniKratki As Integer, ByVal CentralnoSkladiste As Short, ByVal nacinObrade As Short, ByRef sMsg As String) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.Narudzbe_KontrolniSaCentralnimSkladistem
            Return MyBase.Channel.Narudzbe_KontrolniSaCentralnimSkladistem(FirmaID, Skladiste, zaDobavljaca, odDatuma, doDatuma, DaniKratki, CentralnoSkladiste, nacinObrade, sMsg)
        End Function
        
        ''' <summary>
        ''' Begin also takes sMsg ByRef, in the position before callback and state.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarudzbe_KontrolniSaCentralnimSkladistem(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaDobavljaca As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal DaniKratki As Integer, ByVal CentralnoSkladiste As Short, ByVal nacinObrade As Short, ByRef sMsg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginNarudzbe_KontrolniSaCentralnimSkladistem
            Return MyBase.Channel.BeginNarudzbe_KontrolniSaCentralnimSkladistem(FirmaID, Skladiste, zaDobavljaca, odDatuma, doDatuma, DaniKratki, CentralnoSkladiste, nacinObrade, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This End places sMsg before result, unlike the other End methods in this class, which
        ''' take only result. sMsg receives the value produced by the finished call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarudzbe_KontrolniSaCentralnimSkladistem(ByRef sMsg As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndNarudzbe_KontrolniSaCentralnimSkladistem
            Return MyBase.Channel.EndNarudzbe_KontrolniSaCentralnimSkladistem(sMsg, result)
        End Function
        
        ''' <summary>
        ''' Unpacks nine slots, ending with sMsg at index 8.
        ''' </summary>
        Private Function OnBeginNarudzbe_KontrolniSaCentralnimSkladistem(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim zaDobavljaca As String = CType(inValues(2),String)
            Dim odDatuma As Date = CType(inValues(3),Date)
            Dim doDatuma As Date = CType(inValues(4),Date)
            Dim DaniKratki As Integer = CType(inValues(5),Integer)
            Dim CentralnoSkladiste As Short = CType(inValues(6),Short)
            Dim nacinObrade As Short = CType(inValues(7),Short)
            ' sMsg is copied into a local before being passed ByRef to Begin. Any change Begin
            ' makes lands in this local, not in the argument array.
            Dim sMsg As String = CType(inValues(8),String)
            Return Me.BeginNarudzbe_KontrolniSaCentralnimSkladistem(FirmaID, Skladiste, zaDobavljaca, odDatuma, doDatuma, DaniKratki, CentralnoSkladiste, nacinObrade, sMsg, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ByRef message and the DataSet in one array for the Completed event.
        ''' </summary>
        Private Function OnEndNarudzbe_KontrolniSaCentralnimSkladistem(ByVal result As System.IAsyncResult) As Object()
            ' Starts sMsg as Nothing through GetDefaultValueForInitialization so it is assigned
            ' before the ByRef call.
            Dim sMsg As String = Me.GetDefaultValueForInitialization(Of String)
            ' The argument order here follows the End signature: sMsg first, result second.
            Dim retVal As System.Data.DataSet = Me.EndNarudzbe_KontrolniSaCentralnimSkladistem(sMsg, result)
            ' Results layout {sMsg, DataSet}: the output value first and the return value last, as
            ' in OnEndPopulateGridSta.
            Return New Object() {sMsg, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Narudzbe_KontrolniSaCentralnimSkladistemCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnNarudzbe_KontrolniSaCentralnimSkladistemCompleted(ByVal state As Object)
            If (Not (Me.Narudzbe_KontrolniSaCentralnimSkladistemCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent Narudzbe_KontrolniSaCentralnimSkladistemCompleted(Me, New Narudzbe_KontrolniSaCentralnimSkladistemCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Narudzbe_KontrolniSaCentralnimSkladistem operation.
        '''</summary>
        Public Sub Narudzbe_KontrolniSaCentralnimSkladistemAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaDobavljaca As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal DaniKratki As Integer, ByVal CentralnoSkladiste As Short, ByVal nacinObrade As Short, ByVal sMsg As String)
            ' In the async form sMsg is ByVal, so the caller's variable is never updated; the
            ' value the call produces reaches the handler through Results.
            Me.Narudzbe_KontrolniSaCentralnimSkladistemAsync(FirmaID, Skladiste, zaDobavljaca, odDatuma, doDatuma, DaniKratki, CentralnoSkladiste, nacinObrade, sMsg, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Narudzbe_KontrolniSaCentralnimSkladistem operation.
        '''</summary>
        Public Sub Narudzbe_KontrolniSaCentralnimSkladistemAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal zaDobavljaca As String, ByVal odDatuma As Date, ByVal doDatuma As Date, ByVal DaniKratki As Integer, ByVal CentralnoSkladiste As Short, ByVal nacinObrade As Short, ByVal sMsg As String, ByVal userState As Object)
            ' Lazily assigns the three delegates.
            If (Me.onBeginNarudzbe_KontrolniSaCentralnimSkladistemDelegate Is Nothing) Then
                Me.onBeginNarudzbe_KontrolniSaCentralnimSkladistemDelegate = AddressOf Me.OnBeginNarudzbe_KontrolniSaCentralnimSkladistem
            End If
            If (Me.onEndNarudzbe_KontrolniSaCentralnimSkladistemDelegate Is Nothing) Then
                Me.onEndNarudzbe_KontrolniSaCentralnimSkladistemDelegate = AddressOf Me.OnEndNarudzbe_KontrolniSaCentralnimSkladistem
            End If
            If (Me.onNarudzbe_KontrolniSaCentralnimSkladistemCompletedDelegate Is Nothing) Then
                Me.onNarudzbe_KontrolniSaCentralnimSkladistemCompletedDelegate = AddressOf Me.OnNarudzbe_KontrolniSaCentralnimSkladistemCompleted
            End If
            ' Boxes all nine arguments, including the initial sMsg, in the order OnBegin reads
            ' them.
            MyBase.InvokeAsync(Me.onBeginNarudzbe_KontrolniSaCentralnimSkladistemDelegate, New Object() {FirmaID, Skladiste, zaDobavljaca, odDatuma, doDatuma, DaniKratki, CentralnoSkladiste, nacinObrade, sMsg}, Me.onEndNarudzbe_KontrolniSaCentralnimSkladistemDelegate, Me.onNarudzbe_KontrolniSaCentralnimSkladistemCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with six parameters, including a DataSet, returning a String. Here SkladID
        ''' and VS are Integers.
        ''' </summary>
        Public Function Nivelacija_Copy(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal VS As Integer, ByVal DSSklad As System.Data.DataSet) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.Nivelacija_Copy
            Return MyBase.Channel.Nivelacija_Copy(FirmaID, ZagID, Datum, SkladID, VS, DSSklad)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of Nivelacija_Copy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNivelacija_Copy(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal VS As Integer, ByVal DSSklad As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginNivelacija_Copy
            Return MyBase.Channel.BeginNivelacija_Copy(FirmaID, ZagID, Datum, SkladID, VS, DSSklad, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns its String, rethrowing remote faults.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNivelacija_Copy(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndNivelacija_Copy
            Return MyBase.Channel.EndNivelacija_Copy(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, ZagID, Datum, SkladID, VS and DSSklad. The Integer slots must stay
        ''' Integer-typed in Nivelacija_CopyAsync to match these casts.
        ''' </summary>
        Private Function OnBeginNivelacija_Copy(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Datum As Date = CType(inValues(2),Date)
            Dim SkladID As Integer = CType(inValues(3),Integer)
            Dim VS As Integer = CType(inValues(4),Integer)
            Dim DSSklad As System.Data.DataSet = CType(inValues(5),System.Data.DataSet)
            Return Me.BeginNivelacija_Copy(FirmaID, ZagID, Datum, SkladID, VS, DSSklad, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element array holding the String result.
        ''' </summary>
        Private Function OnEndNivelacija_Copy(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNivelacija_Copy(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Nivelacija_CopyCompleted if subscribed.
        ''' </summary>
        Private Sub OnNivelacija_CopyCompleted(ByVal state As Object)
            If (Not (Me.Nivelacija_CopyCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent Nivelacija_CopyCompleted(Me, New Nivelacija_CopyCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Nivelacija_Copy operation.
        '''</summary>
        Public Sub Nivelacija_CopyAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal VS As Integer, ByVal DSSklad As System.Data.DataSet)
            ' Forwards with Nothing as userState.
            Me.Nivelacija_CopyAsync(FirmaID, ZagID, Datum, SkladID, VS, DSSklad, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the Nivelacija_Copy operation.
        '''</summary>
        Public Sub Nivelacija_CopyAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Datum As Date, ByVal SkladID As Integer, ByVal VS As Integer, ByVal DSSklad As System.Data.DataSet, ByVal userState As Object)
            ' First-use creation of the delegates.
            If (Me.onBeginNivelacija_CopyDelegate Is Nothing) Then
                Me.onBeginNivelacija_CopyDelegate = AddressOf Me.OnBeginNivelacija_Copy
            End If
            If (Me.onEndNivelacija_CopyDelegate Is Nothing) Then
                Me.onEndNivelacija_CopyDelegate = AddressOf Me.OnEndNivelacija_Copy
            End If
            If (Me.onNivelacija_CopyCompletedDelegate Is Nothing) Then
                Me.onNivelacija_CopyCompletedDelegate = AddressOf Me.OnNivelacija_CopyCompleted
            End If
            ' Queues the call with the six boxed arguments.
            MyBase.InvokeAsync(Me.onBeginNivelacija_CopyDelegate, New Object() {FirmaID, ZagID, Datum, SkladID, VS, DSSklad}, Me.onEndNivelacija_CopyDelegate, Me.onNivelacija_CopyCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking FirmaID and a Date and returning a DataSet.
        ''' </summary>
        Public Function AL_Kontrola_Robno(ByVal FirmaID As String, ByVal Datum As Date) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.AL_Kontrola_Robno
            Return MyBase.Channel.AL_Kontrola_Robno(FirmaID, Datum)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of AL_Kontrola_Robno.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginAL_Kontrola_Robno(ByVal FirmaID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginAL_Kontrola_Robno
            Return MyBase.Channel.BeginAL_Kontrola_Robno(FirmaID, Datum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet of the finished call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndAL_Kontrola_Robno(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndAL_Kontrola_Robno
            Return MyBase.Channel.EndAL_Kontrola_Robno(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID (slot 0) and the Date (slot 1).
        ''' </summary>
        Private Function OnBeginAL_Kontrola_Robno(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Return Me.BeginAL_Kontrola_Robno(FirmaID, Datum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet result in a one-element array.
        ''' </summary>
        Private Function OnEndAL_Kontrola_Robno(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndAL_Kontrola_Robno(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises AL_Kontrola_RobnoCompleted when a handler exists.
        ''' </summary>
        Private Sub OnAL_Kontrola_RobnoCompleted(ByVal state As Object)
            If (Not (Me.AL_Kontrola_RobnoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent AL_Kontrola_RobnoCompleted(Me, New AL_Kontrola_RobnoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the AL_Kontrola_Robno operation.
        '''</summary>
        Public Sub AL_Kontrola_RobnoAsync(ByVal FirmaID As String, ByVal Datum As Date)
            ' Overload with no userState.
            Me.AL_Kontrola_RobnoAsync(FirmaID, Datum, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the AL_Kontrola_Robno operation.
        '''</summary>
        Public Sub AL_Kontrola_RobnoAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal userState As Object)
            ' Lazily assigns the delegates.
            If (Me.onBeginAL_Kontrola_RobnoDelegate Is Nothing) Then
                Me.onBeginAL_Kontrola_RobnoDelegate = AddressOf Me.OnBeginAL_Kontrola_Robno
            End If
            If (Me.onEndAL_Kontrola_RobnoDelegate Is Nothing) Then
                Me.onEndAL_Kontrola_RobnoDelegate = AddressOf Me.OnEndAL_Kontrola_Robno
            End If
            If (Me.onAL_Kontrola_RobnoCompletedDelegate Is Nothing) Then
                Me.onAL_Kontrola_RobnoCompletedDelegate = AddressOf Me.OnAL_Kontrola_RobnoCompleted
            End If
            ' Starts the call through InvokeAsync and returns immediately.
            MyBase.InvokeAsync(Me.onBeginAL_Kontrola_RobnoDelegate, New Object() {FirmaID, Datum}, Me.onEndAL_Kontrola_RobnoDelegate, Me.onAL_Kontrola_RobnoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with FirmaID, the Integer UG_ID and the Short isKupac, returning a
        ''' DataSet.
        ''' </summary>
        Public Function NarOdUg_PopulateGrid(ByVal FirmaID As String, ByVal UG_ID As Integer, ByVal isKupac As Short) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.NarOdUg_PopulateGrid
            Return MyBase.Channel.NarOdUg_PopulateGrid(FirmaID, UG_ID, isKupac)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of NarOdUg_PopulateGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarOdUg_PopulateGrid(ByVal FirmaID As String, ByVal UG_ID As Integer, ByVal isKupac As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginNarOdUg_PopulateGrid
            Return MyBase.Channel.BeginNarOdUg_PopulateGrid(FirmaID, UG_ID, isKupac, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarOdUg_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndNarOdUg_PopulateGrid
            Return MyBase.Channel.EndNarOdUg_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Unpacks three slots; isKupac is a Short, not a Boolean, so values other than 0 and 1
        ''' pass through unchanged.
        ''' </summary>
        Private Function OnBeginNarOdUg_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim UG_ID As Integer = CType(inValues(1),Integer)
            Dim isKupac As Short = CType(inValues(2),Short)
            Return Me.BeginNarOdUg_PopulateGrid(FirmaID, UG_ID, isKupac, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array holding the DataSet.
        ''' </summary>
        Private Function OnEndNarOdUg_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndNarOdUg_PopulateGrid(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises NarOdUg_PopulateGridCompleted when subscribed.
        ''' </summary>
        Private Sub OnNarOdUg_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.NarOdUg_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarOdUg_PopulateGridCompleted(Me, New NarOdUg_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the NarOdUg_PopulateGrid operation.
        '''</summary>
        Public Sub NarOdUg_PopulateGridAsync(ByVal FirmaID As String, ByVal UG_ID As Integer, ByVal isKupac As Short)
            ' Forwards with Nothing as userState.
            Me.NarOdUg_PopulateGridAsync(FirmaID, UG_ID, isKupac, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the NarOdUg_PopulateGrid operation.
        '''</summary>
        Public Sub NarOdUg_PopulateGridAsync(ByVal FirmaID As String, ByVal UG_ID As Integer, ByVal isKupac As Short, ByVal userState As Object)
            ' Creates the three delegates once per client.
            If (Me.onBeginNarOdUg_PopulateGridDelegate Is Nothing) Then
                Me.onBeginNarOdUg_PopulateGridDelegate = AddressOf Me.OnBeginNarOdUg_PopulateGrid
            End If
            If (Me.onEndNarOdUg_PopulateGridDelegate Is Nothing) Then
                Me.onEndNarOdUg_PopulateGridDelegate = AddressOf Me.OnEndNarOdUg_PopulateGrid
            End If
            If (Me.onNarOdUg_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onNarOdUg_PopulateGridCompletedDelegate = AddressOf Me.OnNarOdUg_PopulateGridCompleted
            End If
            ' Queues the call with {FirmaID, UG_ID, isKupac}.
            MyBase.InvokeAsync(Me.onBeginNarOdUg_PopulateGridDelegate, New Object() {FirmaID, UG_ID, isKupac}, Me.onEndNarOdUg_PopulateGridDelegate, Me.onNarOdUg_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with eight parameters, among them a DataSet, a Short isKupac and a Boolean
        ''' isUSistemuPDV, returning a String.
        ''' </summary>
        Public Function NarOdUg_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Integer, ByVal VD As Integer, ByVal DS As System.Data.DataSet, ByVal isKupac As Short, ByVal isUSistemuPDV As Boolean) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.NarOdUg_Snimi
            Return MyBase.Channel.NarOdUg_Snimi(FirmaID, ZagID, SkladID, VS, VD, DS, isKupac, isUSistemuPDV)
        End Function
        
        ''' <summary>
        ''' Non-blocking start with all eight arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginNarOdUg_Snimi(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Integer, ByVal VD As Integer, ByVal DS As System.Data.DataSet, ByVal isKupac As Short, ByVal isUSistemuPDV As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginNarOdUg_Snimi
            Return MyBase.Channel.BeginNarOdUg_Snimi(FirmaID, ZagID, SkladID, VS, VD, DS, isKupac, isUSistemuPDV, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String result of a finished NarOdUg_Snimi call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndNarOdUg_Snimi(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndNarOdUg_Snimi
            Return MyBase.Channel.EndNarOdUg_Snimi(result)
        End Function
        
        ''' <summary>
        ''' Unpacks eight slots by position: FirmaID, ZagID, SkladID, VS, VD, DS, isKupac and
        ''' isUSistemuPDV.
        ''' </summary>
        Private Function OnBeginNarOdUg_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim SkladID As Integer = CType(inValues(2),Integer)
            Dim VS As Integer = CType(inValues(3),Integer)
            Dim VD As Integer = CType(inValues(4),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(5),System.Data.DataSet)
            Dim isKupac As Short = CType(inValues(6),Short)
            Dim isUSistemuPDV As Boolean = CType(inValues(7),Boolean)
            Return Me.BeginNarOdUg_Snimi(FirmaID, ZagID, SkladID, VS, VD, DS, isKupac, isUSistemuPDV, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String result for NarOdUg_SnimiCompletedEventArgs.
        ''' </summary>
        Private Function OnEndNarOdUg_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndNarOdUg_Snimi(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises NarOdUg_SnimiCompleted on the captured context if any handler is attached.
        ''' </summary>
        Private Sub OnNarOdUg_SnimiCompleted(ByVal state As Object)
            If (Not (Me.NarOdUg_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent NarOdUg_SnimiCompleted(Me, New NarOdUg_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the NarOdUg_Snimi operation.
        '''</summary>
        Public Sub NarOdUg_SnimiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Integer, ByVal VD As Integer, ByVal DS As System.Data.DataSet, ByVal isKupac As Short, ByVal isUSistemuPDV As Boolean)
            ' Forwards with no userState.
            Me.NarOdUg_SnimiAsync(FirmaID, ZagID, SkladID, VS, VD, DS, isKupac, isUSistemuPDV, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the NarOdUg_Snimi operation.
        '''</summary>
        Public Sub NarOdUg_SnimiAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Integer, ByVal VD As Integer, ByVal DS As System.Data.DataSet, ByVal isKupac As Short, ByVal isUSistemuPDV As Boolean, ByVal userState As Object)
            ' Lazily assigns the delegates.
            If (Me.onBeginNarOdUg_SnimiDelegate Is Nothing) Then
                Me.onBeginNarOdUg_SnimiDelegate = AddressOf Me.OnBeginNarOdUg_Snimi
            End If
            If (Me.onEndNarOdUg_SnimiDelegate Is Nothing) Then
                Me.onEndNarOdUg_SnimiDelegate = AddressOf Me.OnEndNarOdUg_Snimi
            End If
            If (Me.onNarOdUg_SnimiCompletedDelegate Is Nothing) Then
                Me.onNarOdUg_SnimiCompletedDelegate = AddressOf Me.OnNarOdUg_SnimiCompleted
            End If
            ' Boxes the eight arguments in OnBegin order and hands them to InvokeAsync.
            MyBase.InvokeAsync(Me.onBeginNarOdUg_SnimiDelegate, New Object() {FirmaID, ZagID, SkladID, VS, VD, DS, isKupac, isUSistemuPDV}, Me.onEndNarOdUg_SnimiDelegate, Me.onNarOdUg_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with FirmaID, ZagID and an Integer status, returning the channel's String
        ''' unchanged.
        ''' </summary>
        Public Function PromjeniStatusPredracuna(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal status As Integer) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.PromjeniStatusPredracuna
            Return MyBase.Channel.PromjeniStatusPredracuna(FirmaID, ZagID, status)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of PromjeniStatusPredracuna.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPromjeniStatusPredracuna(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal status As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi7.ICloudRMServisi7.BeginPromjeniStatusPredracuna
            Return MyBase.Channel.BeginPromjeniStatusPredracuna(FirmaID, ZagID, status, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call and returns its String, rethrowing any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPromjeniStatusPredracuna(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi7.ICloudRMServisi7.EndPromjeniStatusPredracuna
            Return MyBase.Channel.EndPromjeniStatusPredracuna(result)
        End Function
        
        ''' <summary>
        ''' Unpacks three slots; for example, {"A", 15, 2} restores ZagID 15 and status 2.
        ''' </summary>
        Private Function OnBeginPromjeniStatusPredracuna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim status As Integer = CType(inValues(2),Integer)
            Return Me.BeginPromjeniStatusPredracuna(FirmaID, ZagID, status, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element array holding the String result.
        ''' </summary>
        Private Function OnEndPromjeniStatusPredracuna(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPromjeniStatusPredracuna(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises PromjeniStatusPredracunaCompleted only when a handler is subscribed.
        ''' </summary>
        Private Sub OnPromjeniStatusPredracunaCompleted(ByVal state As Object)
            If (Not (Me.PromjeniStatusPredracunaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi7.ICloudRMServisi7).InvokeAsyncCompletedEventArgs)
                RaiseEvent PromjeniStatusPredracunaCompleted(Me, New PromjeniStatusPredracunaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PromjeniStatusPredracuna operation.
        '''</summary>
        Public Sub PromjeniStatusPredracunaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal status As Integer)
            ' Forwards with Nothing as userState.
            Me.PromjeniStatusPredracunaAsync(FirmaID, ZagID, status, Nothing)
        End Sub
        
        '''<summary>
        '''Begin an asynchronous invocation of the PromjeniStatusPredracuna operation.
        '''</summary>
        Public Sub PromjeniStatusPredracunaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal status As Integer, ByVal userState As Object)
            ' Creates the cached delegates on the first async call.
            If (Me.onBeginPromjeniStatusPredracunaDelegate Is Nothing) Then
                Me.onBeginPromjeniStatusPredracunaDelegate = AddressOf Me.OnBeginPromjeniStatusPredracuna
            End If
            If (Me.onEndPromjeniStatusPredracunaDelegate Is Nothing) Then
                Me.onEndPromjeniStatusPredracunaDelegate = AddressOf Me.OnEndPromjeniStatusPredracuna
            End If
            If (Me.onPromjeniStatusPredracunaCompletedDelegate Is Nothing) Then
                Me.onPromjeniStatusPredracunaCompletedDelegate = AddressOf Me.OnPromjeniStatusPredracunaCompleted
            End If
            ' Queues the call through InvokeAsync; the result arrives through
            ' PromjeniStatusPredracunaCompleted.
            MyBase.InvokeAsync(Me.onBeginPromjeniStatusPredracunaDelegate, New Object() {FirmaID, ZagID, status}, Me.onEndPromjeniStatusPredracunaDelegate, Me.onPromjeniStatusPredracunaCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
