' Wraps a remote service contract so a .NET client can call each operation in three ways: a
' blocking call, a Begin/End pair, or an Async method that reports through a Completed event.
' Blocking and Begin/End calls go straight to the channel that ClientBase creates. For operations
' that take a request object, extra overloads fill that object and split the RobnoResponse into
' sMessage and a DataTable. On the Async path, ClientBase.InvokeAsync passes an Object array to a
' private OnBegin method that reads it by index, then OnEnd packs the reply into a results array,
' and an On...Completed method raises the public event. Apart from event handlers, the only state
' this class adds to ClientBase is the lazily created delegate fields.
Option Strict On
Option Explicit On


Namespace CloudRM5
    
    ''' <summary>
    ''' Client for the ICloudRM5 contract, offering every operation three ways: a blocking call, a
    ''' Begin/End pair, and an Async method that reports through a Completed event. The delegate
    ''' fields below exist only for the event-based path. Each client instance owns one channel from
    ''' ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudRM5Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5)
        Implements LineWin.CloudRM5.ICloudRM5
        
        ''' <summary>
        ''' Begin, end and completed delegates for StanjeArtiklaPoSkladistimaAsync, and the fields
        ''' that follow hold the same trio for every other operation. They are Nothing until the
        ''' matching Async method first runs, then reused for all later calls on this instance.
        ''' </summary>
        Private onBeginStanjeArtiklaPoSkladistimaDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' InvokeAsync calls the end delegate with the IAsyncResult from the channel once the reply
        ''' is in. The Object array it returns is the only way the reply's values reach the event
        ''' args, so whatever OnEndStanjeArtiklaPoSkladistima leaves out of that array is lost to
        ''' handlers.
        ''' </summary>
        Private onEndStanjeArtiklaPoSkladistimaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' SendOrPostCallback is the delegate type that SynchronizationContext.Post accepts. That
        ''' is why the completed step is typed this way and takes a plain Object: InvokeAsync hands
        ''' it the InvokeAsyncCompletedEventArgs as that Object when it posts the completion back.
        ''' </summary>
        Private onStanjeArtiklaPoSkladistimaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The trio for the second stock operation is separate from the first. Starting both
        ''' operations at the same time on one client therefore uses two sets of delegates and
        ''' raises two different events, and neither operation's handlers see the other's replies.
        ''' </summary>
        Private onBeginStanjeArtiklaNaDvaSkladistaDelegate As BeginOperationDelegate
        
        Private onEndStanjeArtiklaNaDvaSkladistaDelegate As EndOperationDelegate
        
        Private onStanjeArtiklaNaDvaSkladistaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginArtikal_ZadnjaProdajaDelegate As BeginOperationDelegate
        
        Private onEndArtikal_ZadnjaProdajaDelegate As EndOperationDelegate
        
        Private onArtikal_ZadnjaProdajaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The end delegate stored here returns three results instead of two, because the reply for
        ''' this operation carries two Decimal outputs besides its string. Any handler of its event
        ''' has to read by that wider layout.
        ''' </summary>
        Private onBeginArtikal_ZadnjaNabavkaDelegate As BeginOperationDelegate
        
        Private onEndArtikal_ZadnjaNabavkaDelegate As EndOperationDelegate
        
        Private onArtikal_ZadnjaNabavkaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_ProvjeraStatusaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_ProvjeraStatusaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_ProvjeraStatusaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_ProvjeraEUProrijeklaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_ProvjeraEUProrijeklaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_ProvjeraEUProrijeklaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginDaLiRadniNalogSaOvimBrojemVecPostojiDelegate As BeginOperationDelegate
        
        Private onEndDaLiRadniNalogSaOvimBrojemVecPostojiDelegate As EndOperationDelegate
        
        Private onDaLiRadniNalogSaOvimBrojemVecPostojiCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_KarticaRMSimpleDelegate As BeginOperationDelegate
        
        Private onEndReport_KarticaRMSimpleDelegate As EndOperationDelegate
        
        Private onReport_KarticaRMSimpleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_RazduzivanjeNaimenovanjaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_RazduzivanjeNaimenovanjaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_RazduzivanjeNaimenovanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRadniNalozi_DodavanjeNaimenovanjaDelegate As BeginOperationDelegate
        
        Private onEndRadniNalozi_DodavanjeNaimenovanjaDelegate As EndOperationDelegate
        
        Private onRadniNalozi_DodavanjeNaimenovanjaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRevalorizacijaDelegate As BeginOperationDelegate
        
        Private onEndRevalorizacijaDelegate As EndOperationDelegate
        
        Private onRevalorizacijaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRevalorizacija_PopulateGridDelegate As BeginOperationDelegate
        
        Private onEndRevalorizacija_PopulateGridDelegate As EndOperationDelegate
        
        Private onRevalorizacija_PopulateGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginCijepanjeDokumnetaDelegate As BeginOperationDelegate
        
        Private onEndCijepanjeDokumnetaDelegate As EndOperationDelegate
        
        Private onCijepanjeDokumnetaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginFZO_ReportDelegate As BeginOperationDelegate
        
        Private onEndFZO_ReportDelegate As EndOperationDelegate
        
        Private onFZO_ReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginKalo_ReportDelegate As BeginOperationDelegate
        
        Private onEndKalo_ReportDelegate As EndOperationDelegate
        
        Private onKalo_ReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' For this operation the end delegate returns Nothing rather than an array, since the
        ''' operation gives back no value. The completed delegate is built to cope with that by not
        ''' passing any results on.
        ''' </summary>
        Private onBeginRadniNaloziServisiranja_ZakljuciDelegate As BeginOperationDelegate
        
        Private onEndRadniNaloziServisiranja_ZakljuciDelegate As EndOperationDelegate
        
        Private onRadniNaloziServisiranja_ZakljuciCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportKalkulacija_ZalrarioDelegate As BeginOperationDelegate
        
        Private onEndImportKalkulacija_ZalrarioDelegate As EndOperationDelegate
        
        Private onImportKalkulacija_ZalrarioCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportKalkulacija_YamamayDelegate As BeginOperationDelegate
        
        Private onEndImportKalkulacija_YamamayDelegate As EndOperationDelegate
        
        Private onImportKalkulacija_YamamayCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportKalkulacija_TekDokDelegate As BeginOperationDelegate
        
        Private onEndImportKalkulacija_TekDokDelegate As EndOperationDelegate
        
        Private onImportKalkulacija_TekDokCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginImportFaktura_ZalrarioDelegate As BeginOperationDelegate
        
        Private onEndImportFaktura_ZalrarioDelegate As EndOperationDelegate
        
        Private onImportFaktura_ZalrarioCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginZZO_ReportDelegate As BeginOperationDelegate
        
        Private onEndZZO_ReportDelegate As EndOperationDelegate
        
        Private onZZO_ReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The begin delegate stored here unpacks SkladID as an Integer. This is the one warehouse
        ''' parameter in the class declared wider than Short, so its array slot holds a boxed
        ''' Integer.
        ''' </summary>
        Private onBeginRokovi_DTDelegate As BeginOperationDelegate
        
        Private onEndRokovi_DTDelegate As EndOperationDelegate
        
        Private onRokovi_DTCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginRokovi_ZaSifruDelegate As BeginOperationDelegate
        
        Private onEndRokovi_ZaSifruDelegate As EndOperationDelegate
        
        Private onRokovi_ZaSifruCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginPromjeniDatumFakrPredDelegate As BeginOperationDelegate
        
        Private onEndPromjeniDatumFakrPredDelegate As EndOperationDelegate
        
        Private onPromjeniDatumFakrPredCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginUtrosak_Materijala_ProizvodaDelegate As BeginOperationDelegate
        
        Private onEndUtrosak_Materijala_ProizvodaDelegate As EndOperationDelegate
        
        Private onUtrosak_Materijala_ProizvodaCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginReport_TopArtikliDelegate As BeginOperationDelegate
        
        Private onEndReport_TopArtikliDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' This is the last trio of fields. Each operation has exactly one begin, one end and one
        ''' completed field, so adding an operation to the contract means adding a matching trio,
        ''' event and Async pair by hand.
        ''' </summary>
        Private onReport_TopArtikliCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The parameterless constructor takes the client endpoint for ICloudRM5 from the
        ''' application configuration. It throws if the configuration holds no endpoint for this
        ''' contract, or more than one.
        ''' </summary>
        Public Sub New()
            ' All setup is left to ClientBase. Nothing in this class needs initialising, because
            ' every delegate field starts as Nothing and is filled the first time its Async method
            ' is called.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName selects one named client endpoint from configuration. This is
        ''' how a choice among several configured endpoints for this contract is made.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name must match the name attribute of a client endpoint entry whose contract is
            ' this service contract. An unknown name makes the constructor throw, before any call
            ' is attempted.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the address in the named configuration entry. Binding and
        ''' behaviors are still taken from that entry, so the name must exist.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' ClientBase turns the address string into an EndpointAddress. A string that is not a
            ' valid URI therefore fails in this constructor rather than on the first operation.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but with an EndpointAddress, which can also carry identity
        ''' and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Use this overload when the address needs an identity or headers that a plain string
            ' cannot express. Binding and behaviours still come from the named configuration
            ' entry.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Nothing is read from configuration here; the caller supplies the complete binding and
        ''' address. This is the overload for building the client in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' With nothing taken from configuration, any credentials or endpoint behaviours have
            ' to be set on the client before its first call. After that call the channel factory
            ' is opened, and its description can no longer be changed.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Each Completed event fires at most once per matching Async call, and only if a handler
        ''' is attached when the reply is processed. A handler attached after that point does not
        ''' receive replies that were already delivered.
        ''' </summary>
        Public Event StanjeArtiklaPoSkladistimaCompleted As System.EventHandler(Of StanjeArtiklaPoSkladistimaCompletedEventArgs)
        
        ''' <summary>
        ''' Raised only by OnStanjeArtiklaNaDvaSkladistaCompleted. Its args wrap the two-element
        ''' results array that OnEndStanjeArtiklaNaDvaSkladista builds, which has the same shape as
        ''' the first stock event's.
        ''' </summary>
        Public Event StanjeArtiklaNaDvaSkladistaCompleted As System.EventHandler(Of StanjeArtiklaNaDvaSkladistaCompletedEventArgs)
        
        Public Event Artikal_ZadnjaProdajaCompleted As System.EventHandler(Of Artikal_ZadnjaProdajaCompletedEventArgs)
        
        ''' <summary>
        ''' This event's args wrap a three-element results array: two boxed Decimals followed by the
        ''' string. That differs from the usual message-then-data order used by most events here.
        ''' </summary>
        Public Event Artikal_ZadnjaNabavkaCompleted As System.EventHandler(Of Artikal_ZadnjaNabavkaCompletedEventArgs)
        
        Public Event RadniNalozi_ProvjeraStatusaCompleted As System.EventHandler(Of RadniNalozi_ProvjeraStatusaCompletedEventArgs)
        
        Public Event RadniNalozi_ProvjeraEUProrijeklaCompleted As System.EventHandler(Of RadniNalozi_ProvjeraEUProrijeklaCompletedEventArgs)
        
        ''' <summary>
        ''' This event's results hold a single boxed Short at index 0, exactly as the service
        ''' returned it. No interpretation is applied to the value before handlers receive it.
        ''' </summary>
        Public Event DaLiRadniNalogSaOvimBrojemVecPostojiCompleted As System.EventHandler(Of DaLiRadniNalogSaOvimBrojemVecPostojiCompletedEventArgs)
        
        ''' <summary>
        ''' Unlike the stock and status events, this event's results carry a DataSet at index 1, not
        ''' a DataTable. Handlers that copy code from a DataTable event have to change the cast.
        ''' </summary>
        Public Event Report_KarticaRMSimpleCompleted As System.EventHandler(Of Report_KarticaRMSimpleCompletedEventArgs)
        
        Public Event RadniNalozi_RazduzivanjeNaimenovanjaCompleted As System.EventHandler(Of RadniNalozi_RazduzivanjeNaimenovanjaCompletedEventArgs)
        
        Public Event RadniNalozi_DodavanjeNaimenovanjaCompleted As System.EventHandler(Of RadniNalozi_DodavanjeNaimenovanjaCompletedEventArgs)
        
        Public Event RevalorizacijaCompleted As System.EventHandler(Of RevalorizacijaCompletedEventArgs)
        
        Public Event Revalorizacija_PopulateGridCompleted As System.EventHandler(Of Revalorizacija_PopulateGridCompletedEventArgs)
        
        Public Event CijepanjeDokumnetaCompleted As System.EventHandler(Of CijepanjeDokumnetaCompletedEventArgs)
        
        Public Event FZO_ReportCompleted As System.EventHandler(Of FZO_ReportCompletedEventArgs)
        
        Public Event Kalo_ReportCompleted As System.EventHandler(Of Kalo_ReportCompletedEventArgs)
        
        ''' <summary>
        ''' Unlike the other events, this one uses plain AsyncCompletedEventArgs, because its
        ''' operation returns no value to carry.
        ''' </summary>
        Public Event RadniNaloziServisiranja_ZakljuciCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)
        
        ''' <summary>
        ''' Every import operation returns a single string, so each of these events carries a
        ''' one-element results array. Each import still has its own event, so a handler must be
        ''' attached to each one it needs.
        ''' </summary>
        Public Event ImportKalkulacija_ZalrarioCompleted As System.EventHandler(Of ImportKalkulacija_ZalrarioCompletedEventArgs)
        
        Public Event ImportKalkulacija_YamamayCompleted As System.EventHandler(Of ImportKalkulacija_YamamayCompletedEventArgs)
        
        Public Event ImportKalkulacija_TekDokCompleted As System.EventHandler(Of ImportKalkulacija_TekDokCompletedEventArgs)
        
        Public Event ImportFaktura_ZalrarioCompleted As System.EventHandler(Of ImportFaktura_ZalrarioCompletedEventArgs)
        
        Public Event ZZO_ReportCompleted As System.EventHandler(Of ZZO_ReportCompletedEventArgs)
        
        Public Event Rokovi_DTCompleted As System.EventHandler(Of Rokovi_DTCompletedEventArgs)
        
        Public Event Rokovi_ZaSifruCompleted As System.EventHandler(Of Rokovi_ZaSifruCompletedEventArgs)
        
        Public Event PromjeniDatumFakrPredCompleted As System.EventHandler(Of PromjeniDatumFakrPredCompletedEventArgs)
        
        Public Event Utrosak_Materijala_ProizvodaCompleted As System.EventHandler(Of Utrosak_Materijala_ProizvodaCompletedEventArgs)
        
        ''' <summary>
        ''' This is the last event. Its message slot is filled from sOdgovor rather than sMessage,
        ''' but it sits at index 0 just like sMessage does in the other report events.
        ''' </summary>
        Public Event Report_TopArtikliCompleted As System.EventHandler(Of Report_TopArtikliCompletedEventArgs)
        
        ''' <summary>
        ''' Request-object form, marked Advanced so editors may hide it from member lists. It hands
        ''' RobnoStavke6Req straight to the channel and returns the whole RobnoResponse, message and
        ''' table together.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function StanjeArtiklaPoSkladistima(ByVal request As LineWin.CloudRM5.RobnoStavke6Req) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.StanjeArtiklaPoSkladistima
            ' Each path for this operation, blocking or asynchronous, ends in a call on
            ' MyBase.Channel. ClientBase creates and opens the channel on first use, so the first
            ' call on a new client is where connection and configuration errors show up.
            Return MyBase.Channel.StanjeArtiklaPoSkladistima(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that packs the six values into RobnoStavke6Req, calls the request form,
        ''' and splits the RobnoResponse into sMessage and the DataTable in retDS.
        ''' </summary>
        Public Overloads Function StanjeArtiklaPoSkladistima(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short, ByRef sMessage As String) As System.Data.DataTable
            ' A new request object is built on every call. Concurrent calls on one client
            ' therefore never share or overwrite each other's request fields.
            Dim req As LineWin.CloudRM5.RobnoStavke6Req = New LineWin.CloudRM5.RobnoStavke6Req()
            ' Each parameter is copied one-to-one into the field of the same name, with no
            ' validation or defaulting. A Nothing FirmaID or Sifra goes to the service unchanged,
            ' and the service decides what that means.
            req.FirmaID = FirmaID
            req.user = user
            req.Datum = Datum
            req.Sifra = Sifra
            req.StavkaID = StavkaID
            req.SkladID = SkladID
            ' The cast to the interface routes this through the request-object overload, so both
            ' forms reach the channel by one path. A change made there applies to both.
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).StanjeArtiklaPoSkladistima(req)
            ' sMessage and the returned table come from the same response object, so callers read
            ' both after one call.
            sMessage = retVal.sMessage
            ' If the reply holds no table, retDS is Nothing and so is the result of this function.
            ' Callers should read sMessage before assuming that a missing table means the reply
            ' was empty.
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Asynchronous request form. The callback runs when the reply arrives, and
        ''' EndStanjeArtiklaPoSkladistima must then be called with the IAsyncResult to obtain the
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginStanjeArtiklaPoSkladistima(ByVal request As LineWin.CloudRM5.RobnoStavke6Req, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginStanjeArtiklaPoSkladistima
            ' Under the Begin/End pattern the callback runs on whatever thread completes the I/O.
            ' That differs from the Completed events, which are posted through the synchronization
            ' context, so UI code in this callback has to marshal back itself.
            Return MyBase.Channel.BeginStanjeArtiklaPoSkladistima(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same RobnoStavke6Req as the blocking convenience form. asyncState is returned
        ''' as the AsyncState of the IAsyncResult so the callback can recognise its call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginStanjeArtiklaPoSkladistima(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is packed exactly as in the blocking convenience form and is sent when
            ' Begin is called. Changing the arguments after Begin returns has no effect on the
            ' call already started.
            Dim req As LineWin.CloudRM5.RobnoStavke6Req = New LineWin.CloudRM5.RobnoStavke6Req()
            req.FirmaID = FirmaID
            req.user = user
            req.Datum = Datum
            req.Sifra = Sifra
            req.StavkaID = StavkaID
            req.SkladID = SkladID
            ' Going through the interface makes the request-object Begin the single place where
            ' this operation touches the channel on the Begin/End path.
            Return CType(Me,LineWin.CloudRM5.ICloudRM5).BeginStanjeArtiklaPoSkladistima(req, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a call started by either Begin overload and returns the full RobnoResponse. A fault
        ''' sent back by the service is thrown here rather than from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndStanjeArtiklaPoSkladistima(ByVal result As System.IAsyncResult) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.EndStanjeArtiklaPoSkladistima
            ' If End is called before the reply has arrived, it blocks until the reply comes or
            ' the operation fails. Only then does it return the RobnoResponse or throw.
            Return MyBase.Channel.EndStanjeArtiklaPoSkladistima(result)
        End Function
        
        ''' <summary>
        ''' Splits the RobnoResponse into sMessage and the table, matching the blocking convenience
        ''' form, so callers of both paths see the same shape.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndStanjeArtiklaPoSkladistima(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            ' Any fault is thrown from this line, before sMessage is assigned. After a failed End
            ' the caller's sMessage therefore still holds whatever it held before the call.
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).EndStanjeArtiklaPoSkladistima(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in StanjeArtiklaPoSkladistimaAsync. Each index must match its
        ''' position there; otherwise a value lands in the wrong parameter or CType throws
        ''' InvalidCastException.
        ''' </summary>
        Private Function OnBeginStanjeArtiklaPoSkladistima(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' inValues is the same array that StanjeArtiklaPoSkladistimaAsync built, handed on by
            ' InvokeAsync. If one side's length changes without the other, this line or a later
            ' one throws IndexOutOfRangeException.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim user As System.Guid = CType(inValues(1),System.Guid)
            Dim Datum As Date = CType(inValues(2),Date)
            Dim Sifra As String = CType(inValues(3),String)
            ' Under Option Strict, CType from Object to Integer goes through the Visual Basic
            ' conversion helpers rather than a strict unbox. A boxed Short in this slot would also
            ' convert, and only an out-of-range value would fail, with OverflowException.
            Dim StavkaID As Integer = CType(inValues(4),Integer)
            Dim SkladID As Short = CType(inValues(5),Short)
            ' This calls the parameter-list Begin, so the request is packed by the same code that
            ' a direct Begin caller uses. callback and asyncState come from InvokeAsync and pass
            ' through untouched so it can finish the operation.
            Return Me.BeginStanjeArtiklaPoSkladistima(FirmaID, user, Datum, Sifra, StavkaID, SkladID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with the IAsyncResult produced by
        ''' OnBeginStanjeArtiklaPoSkladistima. The array it returns is the only way the reply
        ''' reaches the event args.
        ''' </summary>
        Private Function OnEndStanjeArtiklaPoSkladistima(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the type default, Nothing for String, and is filled by End through the
            ' ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' This uses the End overload that splits the reply, so event handlers never see the
            ' RobnoResponse wrapper, only its two fields.
            Dim retVal As System.Data.DataTable = Me.EndStanjeArtiklaPoSkladistima(result, sMessage)
            ' This array becomes the Results of the completed event, and its order is the
            ' contract: index 0 holds sMessage and index 1 the DataTable. Reordering it here
            ' silently swaps what any handler reads at those indexes.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' state is the InvokeAsyncCompletedEventArgs that ClientBase builds around this
        ''' operation's results, error and userState. It arrives typed as Object because
        ''' SendOrPostCallback only takes Object.
        ''' </summary>
        Private Sub OnStanjeArtiklaPoSkladistimaCompleted(ByVal state As Object)
            ' StanjeArtiklaPoSkladistimaCompletedEvent is the hidden delegate field Visual Basic
            ' creates behind the event, and it is Nothing while no handler is attached. With no
            ' handler the call still goes out, but its results and any error are dropped here
            ' without notice.
            If (Not (Me.StanjeArtiklaPoSkladistimaCompletedEvent) Is Nothing) Then
                ' The cast depends on this method being registered only as the completed delegate
                ' passed to InvokeAsync. Any other caller passing a different state object would
                ' get InvalidCastException.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                ' A fault thrown while ending the call reaches the handler through e.Error instead
                ' of being thrown to the code that called the Async method. Handlers have to check
                ' Error before reading the results.
                RaiseEvent StanjeArtiklaPoSkladistimaCompleted(Me, New StanjeArtiklaPoSkladistimaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the completed event's UserState is Nothing
        ''' and concurrent calls cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub StanjeArtiklaPoSkladistimaAsync(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short)
            ' This forwards to the full overload, so the delegate setup and the argument array are
            ' written only once. For example, a call with values "A", g, d, "S", 7 and 2 becomes
            ' the array {"A", g, d, "S", 7, 2}, with userState Nothing.
            Me.StanjeArtiklaPoSkladistimaAsync(FirmaID, user, Datum, Sifra, StavkaID, SkladID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed through unchanged to the event's UserState. When several calls run
        ''' at once on this client, give each its own value so handlers can match replies to
        ''' requests.
        ''' </summary>
        Public Overloads Sub StanjeArtiklaPoSkladistimaAsync(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short, ByVal userState As Object)
            ' The three delegates are built on the first Async call for this operation and reused
            ' on every later one for this client. No lock is taken: two threads making the first
            ' call together may each assign a delegate, and both delegates point at the same
            ' method.
            If (Me.onBeginStanjeArtiklaPoSkladistimaDelegate Is Nothing) Then
                ' Once set, the field is never cleared, so every later call costs only the Nothing
                ' comparison. The delegate also keeps a reference to this client for as long as
                ' the client lives.
                Me.onBeginStanjeArtiklaPoSkladistimaDelegate = AddressOf Me.OnBeginStanjeArtiklaPoSkladistima
            End If
            If (Me.onEndStanjeArtiklaPoSkladistimaDelegate Is Nothing) Then
                Me.onEndStanjeArtiklaPoSkladistimaDelegate = AddressOf Me.OnEndStanjeArtiklaPoSkladistima
            End If
            If (Me.onStanjeArtiklaPoSkladistimaCompletedDelegate Is Nothing) Then
                Me.onStanjeArtiklaPoSkladistimaCompletedDelegate = AddressOf Me.OnStanjeArtiklaPoSkladistimaCompleted
            End If
            ' InvokeAsync runs the begin delegate with these values and calls the end delegate
            ' when the reply arrives. It then posts the completed delegate through the
            ' synchronization context captured at this call. In a Windows Forms or WPF app the
            ' event is therefore raised on the thread that started the call.
            MyBase.InvokeAsync(Me.onBeginStanjeArtiklaPoSkladistimaDelegate, New Object() {FirmaID, user, Datum, Sifra, StavkaID, SkladID}, Me.onEndStanjeArtiklaPoSkladistimaDelegate, Me.onStanjeArtiklaPoSkladistimaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request form for the two-warehouse stock query. It takes Req7 but returns the same
        ''' RobnoResponse type as the per-warehouse query.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function StanjeArtiklaNaDvaSkladista(ByVal request As LineWin.CloudRM5.Req7) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.StanjeArtiklaNaDvaSkladista
            ' Req7 carries one more field than RobnoStavke6Req. The two request types are not
            ' interchangeable even though both operations return RobnoResponse.
            Return MyBase.Channel.StanjeArtiklaNaDvaSkladista(request)
        End Function
        
        ''' <summary>
        ''' Same inputs as StanjeArtiklaPoSkladistima plus SkladIDDolazno, which is the only extra
        ''' field set on Req7.
        ''' </summary>
        Public Overloads Function StanjeArtiklaNaDvaSkladista(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short, ByVal SkladIDDolazno As Short, ByRef sMessage As String) As System.Data.DataTable
            ' A new Req7 is built on every call, so a SkladIDDolazno value from an earlier call
            ' cannot carry over into this one.
            Dim req As LineWin.CloudRM5.Req7 = New LineWin.CloudRM5.Req7()
            req.FirmaID = FirmaID
            req.user = user
            req.Datum = Datum
            req.Sifra = Sifra
            req.StavkaID = StavkaID
            req.SkladID = SkladID
            ' SkladIDDolazno is set last. If it were swapped with SkladID the code would still
            ' compile, because both are Short, and the service would receive the two values
            ' reversed.
            req.SkladIDDolazno = SkladIDDolazno
            ' Routed through the interface, so the Req7 request overload stays the single path to
            ' the channel.
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).StanjeArtiklaNaDvaSkladista(req)
            sMessage = retVal.sMessage
            ' As in the other convenience forms, sMessage is handed back without being checked.
            ' Whether its content signals a problem is left to the caller.
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' This is the request-level Begin. The Req7-building overload below reaches the channel
        ''' through it, and the outcome, including any fault, comes out of
        ''' EndStanjeArtiklaNaDvaSkladista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginStanjeArtiklaNaDvaSkladista(ByVal request As LineWin.CloudRM5.Req7, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginStanjeArtiklaNaDvaSkladista
            Return MyBase.Channel.BeginStanjeArtiklaNaDvaSkladista(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Begin counterpart of the convenience form; it fills Req7 exactly as the blocking version
        ''' does, including SkladIDDolazno.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginStanjeArtiklaNaDvaSkladista(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short, ByVal SkladIDDolazno As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The request is filled field for field as in the blocking convenience form. For
            ' example, SkladID 3 and SkladIDDolazno 5 arrive at the service as 3 and 5 in their
            ' own fields, whichever overload built the Req7.
            Dim req As LineWin.CloudRM5.Req7 = New LineWin.CloudRM5.Req7()
            req.FirmaID = FirmaID
            req.user = user
            req.Datum = Datum
            req.Sifra = Sifra
            req.StavkaID = StavkaID
            req.SkladID = SkladID
            req.SkladIDDolazno = SkladIDDolazno
            Return CType(Me,LineWin.CloudRM5.ICloudRM5).BeginStanjeArtiklaNaDvaSkladista(req, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This is the request-level End, and the splitting overload below calls it through the
        ''' interface. It returns the whole response, so callers here must unpack sMessage and retDS
        ''' themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndStanjeArtiklaNaDvaSkladista(ByVal result As System.IAsyncResult) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.EndStanjeArtiklaNaDvaSkladista
            Return MyBase.Channel.EndStanjeArtiklaNaDvaSkladista(result)
        End Function
        
        ''' <summary>
        ''' Splits the response into sMessage and retDS. It must receive the IAsyncResult returned
        ''' by one of the BeginStanjeArtiklaNaDvaSkladista overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndStanjeArtiklaNaDvaSkladista(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            ' A fault from End stops execution before the assignment below runs, so sMessage keeps
            ' the caller's old value.
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).EndStanjeArtiklaNaDvaSkladista(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Index 6 holds SkladIDDolazno. Keep it in step with the seven-value array built in
        ''' StanjeArtiklaNaDvaSkladistaAsync.
        ''' </summary>
        Private Function OnBeginStanjeArtiklaNaDvaSkladista(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0 to 5 line up with OnBeginStanjeArtiklaPoSkladistima. Only index 6 is new,
            ' so an array built for the six-value operation would fail here with
            ' IndexOutOfRangeException.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim user As System.Guid = CType(inValues(1),System.Guid)
            Dim Datum As Date = CType(inValues(2),Date)
            Dim Sifra As String = CType(inValues(3),String)
            Dim StavkaID As Integer = CType(inValues(4),Integer)
            Dim SkladID As Short = CType(inValues(5),Short)
            Dim SkladIDDolazno As Short = CType(inValues(6),Short)
            Return Me.BeginStanjeArtiklaNaDvaSkladista(FirmaID, user, Datum, Sifra, StavkaID, SkladID, SkladIDDolazno, callback, asyncState)
        End Function
        
        Private Function OnEndStanjeArtiklaNaDvaSkladista(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' The splitting End unwraps RobnoResponse before the array is built, so only the
            ' message and the table go into the results.
            Dim retVal As System.Data.DataTable = Me.EndStanjeArtiklaNaDvaSkladista(result, sMessage)
            ' Results order is sMessage at 0 and the DataTable at 1, the same layout as the
            ' per-warehouse query, so handlers of both events can read them the same way.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Each operation raises only its own event. Handlers attached to
        ''' StanjeArtiklaPoSkladistimaCompleted are never called for this operation's replies.
        ''' </summary>
        Private Sub OnStanjeArtiklaNaDvaSkladistaCompleted(ByVal state As Object)
            If (Not (Me.StanjeArtiklaNaDvaSkladistaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent StanjeArtiklaNaDvaSkladistaCompleted(Me, New StanjeArtiklaNaDvaSkladistaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' With userState Nothing, replies to overlapping calls of this operation can only be told
        ''' apart by their content.
        ''' </summary>
        Public Overloads Sub StanjeArtiklaNaDvaSkladistaAsync(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short, ByVal SkladIDDolazno As Short)
            Me.StanjeArtiklaNaDvaSkladistaAsync(FirmaID, user, Datum, Sifra, StavkaID, SkladID, SkladIDDolazno, Nothing)
        End Sub
        
        ''' <summary>
        ''' The setup is the same three delegate checks as in every Async method here. Only the
        ''' array differs, growing to seven values with SkladIDDolazno at index 6.
        ''' </summary>
        Public Overloads Sub StanjeArtiklaNaDvaSkladistaAsync(ByVal FirmaID As String, ByVal user As System.Guid, ByVal Datum As Date, ByVal Sifra As String, ByVal StavkaID As Integer, ByVal SkladID As Short, ByVal SkladIDDolazno As Short, ByVal userState As Object)
            If (Me.onBeginStanjeArtiklaNaDvaSkladistaDelegate Is Nothing) Then
                Me.onBeginStanjeArtiklaNaDvaSkladistaDelegate = AddressOf Me.OnBeginStanjeArtiklaNaDvaSkladista
            End If
            If (Me.onEndStanjeArtiklaNaDvaSkladistaDelegate Is Nothing) Then
                Me.onEndStanjeArtiklaNaDvaSkladistaDelegate = AddressOf Me.OnEndStanjeArtiklaNaDvaSkladista
            End If
            If (Me.onStanjeArtiklaNaDvaSkladistaCompletedDelegate Is Nothing) Then
                Me.onStanjeArtiklaNaDvaSkladistaCompletedDelegate = AddressOf Me.OnStanjeArtiklaNaDvaSkladistaCompleted
            End If
            ' The seven values must stay in the order OnBeginStanjeArtiklaNaDvaSkladista reads
            ' them; SkladID and SkladIDDolazno are both Short, so swapping them would raise no
            ' error.
            MyBase.InvokeAsync(Me.onBeginStanjeArtiklaNaDvaSkladistaDelegate, New Object() {FirmaID, user, Datum, Sifra, StavkaID, SkladID, SkladIDDolazno}, Me.onEndStanjeArtiklaNaDvaSkladistaDelegate, Me.onStanjeArtiklaNaDvaSkladistaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' No request object here: the eight values go to the channel as separate arguments and a
        ''' single string comes back. There is no sMessage for this operation.
        ''' </summary>
        Public Function Artikal_ZadnjaProdaja(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal UserID As System.Guid, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer) As String Implements LineWin.CloudRM5.ICloudRM5.Artikal_ZadnjaProdaja
            ' The eight values go to the channel by position. Skladiste, interniGK and interniGZ
            ' are all Short, so the compiler would accept them in any order and only the service's
            ' reply could reveal a mix-up.
            Return MyBase.Channel.Artikal_ZadnjaProdaja(FirmaID, Skladiste, Partner, Sifra, UserID, interniGK, interniGZ, ovajRMSID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikal_ZadnjaProdaja(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal UserID As System.Guid, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginArtikal_ZadnjaProdaja
            ' With no request object there is no convenience overload to pack fields. This Begin
            ' takes the eight values directly, followed by callback and asyncState.
            Return MyBase.Channel.BeginArtikal_ZadnjaProdaja(FirmaID, Skladiste, Partner, Sifra, UserID, interniGK, interniGZ, ovajRMSID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikal_ZadnjaProdaja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndArtikal_ZadnjaProdaja
            ' This returns the string the service sent, or throws its fault. This operation has no
            ' ByRef output to fill.
            Return MyBase.Channel.EndArtikal_ZadnjaProdaja(result)
        End Function
        
        ''' <summary>
        ''' Eight inputs at indexes 0 to 7, in the order of the array in Artikal_ZadnjaProdajaAsync.
        ''' UserID is the Guid at index 4, and ovajRMSID is the Integer at index 7.
        ''' </summary>
        Private Function OnBeginArtikal_ZadnjaProdaja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Partner As String = CType(inValues(2),String)
            Dim Sifra As String = CType(inValues(3),String)
            Dim UserID As System.Guid = CType(inValues(4),System.Guid)
            Dim interniGK As Short = CType(inValues(5),Short)
            Dim interniGZ As Short = CType(inValues(6),Short)
            Dim ovajRMSID As Integer = CType(inValues(7),Integer)
            Return Me.BeginArtikal_ZadnjaProdaja(FirmaID, Skladiste, Partner, Sifra, UserID, interniGK, interniGZ, ovajRMSID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With a single return value the results array has length 1. A handler that reads index 1,
        ''' as it would for the DataTable operations, throws IndexOutOfRangeException.
        ''' </summary>
        Private Function OnEndArtikal_ZadnjaProdaja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndArtikal_ZadnjaProdaja(result)
            ' Results holds only the returned string, at index 0.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' e.Results is passed to the event args as it is. Its index 0 holds the string that
        ''' OnEndArtikal_ZadnjaProdaja stored.
        ''' </summary>
        Private Sub OnArtikal_ZadnjaProdajaCompleted(ByVal state As Object)
            If (Not (Me.Artikal_ZadnjaProdajaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Artikal_ZadnjaProdajaCompleted(Me, New Artikal_ZadnjaProdajaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Artikal_ZadnjaProdajaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal UserID As System.Guid, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer)
            Me.Artikal_ZadnjaProdajaAsync(FirmaID, Skladiste, Partner, Sifra, UserID, interniGK, interniGZ, ovajRMSID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The eight values stay boxed as their declared types. Because CType to Short in
        ''' OnBeginArtikal_ZadnjaProdaja converts through the Visual Basic helpers, a boxed Integer
        ''' 40000 placed in a Short slot would raise OverflowException there.
        ''' </summary>
        Public Overloads Sub Artikal_ZadnjaProdajaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal UserID As System.Guid, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByVal userState As Object)
            If (Me.onBeginArtikal_ZadnjaProdajaDelegate Is Nothing) Then
                Me.onBeginArtikal_ZadnjaProdajaDelegate = AddressOf Me.OnBeginArtikal_ZadnjaProdaja
            End If
            If (Me.onEndArtikal_ZadnjaProdajaDelegate Is Nothing) Then
                Me.onEndArtikal_ZadnjaProdajaDelegate = AddressOf Me.OnEndArtikal_ZadnjaProdaja
            End If
            If (Me.onArtikal_ZadnjaProdajaCompletedDelegate Is Nothing) Then
                Me.onArtikal_ZadnjaProdajaCompletedDelegate = AddressOf Me.OnArtikal_ZadnjaProdajaCompleted
            End If
            ' Any change to the order of this array needs the same change in
            ' OnBeginArtikal_ZadnjaProdaja, since three Short values sit here and a swap would not
            ' fail.
            MyBase.InvokeAsync(Me.onBeginArtikal_ZadnjaProdajaDelegate, New Object() {FirmaID, Skladiste, Partner, Sifra, UserID, interniGK, interniGZ, ovajRMSID}, Me.onEndArtikal_ZadnjaProdajaDelegate, Me.onArtikal_ZadnjaProdajaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' decMinMarza and decStanje are both sent to the service and replaced by what it returns,
        ''' in addition to the string result. Callers that need the original numbers keep their own
        ''' copy before the call.
        ''' </summary>
        Public Function Artikal_ZadnjaNabavka(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal NaDan As Date, ByVal UserID As System.Guid, ByVal IntGNC As Short, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByRef decMinMarza As Decimal, ByRef decStanje As Decimal) As String Implements LineWin.CloudRM5.ICloudRM5.Artikal_ZadnjaNabavka
            ' The twelve arguments go by position. IntGNC, interniGK and interniGZ are three
            ' adjacent Shorts, so an order mistake here compiles and only the service's answer
            ' would show it.
            Return MyBase.Channel.Artikal_ZadnjaNabavka(FirmaID, Skladiste, Partner, Sifra, NaDan, UserID, IntGNC, interniGK, interniGZ, ovajRMSID, decMinMarza, decStanje)
        End Function
        
        ''' <summary>
        ''' The ByRef decimals on Begin are read as inputs only. The updated values the service
        ''' returns are obtained by calling EndArtikal_ZadnjaNabavka, not by looking at these
        ''' arguments after Begin returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginArtikal_ZadnjaNabavka(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal NaDan As Date, ByVal UserID As System.Guid, ByVal IntGNC As Short, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByRef decMinMarza As Decimal, ByRef decStanje As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginArtikal_ZadnjaNabavka
            Return MyBase.Channel.BeginArtikal_ZadnjaNabavka(FirmaID, Skladiste, Partner, Sifra, NaDan, UserID, IntGNC, interniGK, interniGZ, ovajRMSID, decMinMarza, decStanje, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The ByRef outputs come before the IAsyncResult, as in the other End methods of this
        ''' contract that return extra values. Whatever the caller's variables held is overwritten
        ''' by the service's values.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndArtikal_ZadnjaNabavka(ByRef decMinMarza As Decimal, ByRef decStanje As Decimal, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndArtikal_ZadnjaNabavka
            ' The first two parameters are the outputs. Passing decStanje before decMinMarza would
            ' compile, because both are Decimal, and would swap the values the caller reads
            ' afterwards.
            Return MyBase.Channel.EndArtikal_ZadnjaNabavka(decMinMarza, decStanje, result)
        End Function
        
        ''' <summary>
        ''' Twelve inputs. The decimals at indexes 10 and 11 are only the values sent to the
        ''' service; nothing reads these locals back after Begin.
        ''' </summary>
        Private Function OnBeginArtikal_ZadnjaNabavka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The first four slots match Artikal_ZadnjaProdaja, but from index 4 the positions
            ' differ, so the two unpacking methods cannot be mixed. For example, index 5 is UserID
            ' here but interniGK there.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim Partner As String = CType(inValues(2),String)
            Dim Sifra As String = CType(inValues(3),String)
            Dim NaDan As Date = CType(inValues(4),Date)
            Dim UserID As System.Guid = CType(inValues(5),System.Guid)
            Dim IntGNC As Short = CType(inValues(6),Short)
            Dim interniGK As Short = CType(inValues(7),Short)
            Dim interniGZ As Short = CType(inValues(8),Short)
            Dim ovajRMSID As Integer = CType(inValues(9),Integer)
            Dim decMinMarza As Decimal = CType(inValues(10),Decimal)
            Dim decStanje As Decimal = CType(inValues(11),Decimal)
            Return Me.BeginArtikal_ZadnjaNabavka(FirmaID, Skladiste, Partner, Sifra, NaDan, UserID, IntGNC, interniGK, interniGZ, ovajRMSID, decMinMarza, decStanje, callback, asyncState)
        End Function
        
        Private Function OnEndArtikal_ZadnjaNabavka(ByVal result As System.IAsyncResult) As Object()
            ' Both decimals start at 0 and are overwritten by End with the values the service
            ' returned.
            Dim decMinMarza As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            Dim decStanje As Decimal = Me.GetDefaultValueForInitialization(Of Decimal)
            ' End fills both locals before it returns the string, so all three slots of the array
            ' below hold values taken from the reply.
            Dim retVal As String = Me.EndArtikal_ZadnjaNabavka(decMinMarza, decStanje, result)
            ' Results order is decMinMarza at 0, decStanje at 1 and the returned string at 2. The
            ' two decimals come first because End hands them back as ByRef outputs ahead of the
            ' return value.
            Return New Object() {decMinMarza, decStanje, retVal}
        End Function
        
        ''' <summary>
        ''' Handlers read the decimals as boxed Decimal at indexes 0 and 1 and the string at index
        ''' 2. This is not the message-then-data order that the report events use.
        ''' </summary>
        Private Sub OnArtikal_ZadnjaNabavkaCompleted(ByVal state As Object)
            If (Not (Me.Artikal_ZadnjaNabavkaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Artikal_ZadnjaNabavkaCompleted(Me, New Artikal_ZadnjaNabavkaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' decMinMarza and decStanje are ByVal here, so they only travel to the service as input
        ''' values. The values the service sends back appear in the results at indexes 0 and 1,
        ''' never in the caller's variables.
        ''' </summary>
        Public Overloads Sub Artikal_ZadnjaNabavkaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal NaDan As Date, ByVal UserID As System.Guid, ByVal IntGNC As Short, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByVal decMinMarza As Decimal, ByVal decStanje As Decimal)
            Me.Artikal_ZadnjaNabavkaAsync(FirmaID, Skladiste, Partner, Sifra, NaDan, UserID, IntGNC, interniGK, interniGZ, ovajRMSID, decMinMarza, decStanje, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller's decimals cannot change here, but they are still sent as inputs in slots 10
        ''' and 11. For example, passing 0 and 0 sends zeros, and the service's values then appear
        ''' only in the results.
        ''' </summary>
        Public Overloads Sub Artikal_ZadnjaNabavkaAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Partner As String, ByVal Sifra As String, ByVal NaDan As Date, ByVal UserID As System.Guid, ByVal IntGNC As Short, ByVal interniGK As Short, ByVal interniGZ As Short, ByVal ovajRMSID As Integer, ByVal decMinMarza As Decimal, ByVal decStanje As Decimal, ByVal userState As Object)
            If (Me.onBeginArtikal_ZadnjaNabavkaDelegate Is Nothing) Then
                Me.onBeginArtikal_ZadnjaNabavkaDelegate = AddressOf Me.OnBeginArtikal_ZadnjaNabavka
            End If
            If (Me.onEndArtikal_ZadnjaNabavkaDelegate Is Nothing) Then
                Me.onEndArtikal_ZadnjaNabavkaDelegate = AddressOf Me.OnEndArtikal_ZadnjaNabavka
            End If
            If (Me.onArtikal_ZadnjaNabavkaCompletedDelegate Is Nothing) Then
                Me.onArtikal_ZadnjaNabavkaCompletedDelegate = AddressOf Me.OnArtikal_ZadnjaNabavkaCompleted
            End If
            ' Twelve values whose order must match OnBeginArtikal_ZadnjaNabavka; NaDan, the date,
            ' sits at index 4.
            MyBase.InvokeAsync(Me.onBeginArtikal_ZadnjaNabavkaDelegate, New Object() {FirmaID, Skladiste, Partner, Sifra, NaDan, UserID, IntGNC, interniGK, interniGZ, ovajRMSID, decMinMarza, decStanje}, Me.onEndArtikal_ZadnjaNabavkaDelegate, Me.onArtikal_ZadnjaNabavkaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Request form taking RequestStrings, the same request type as
        ''' RadniNalozi_ProvjeraEUProrijekla, so one request object can be built for either check.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function RadniNalozi_ProvjeraStatusa(ByVal request As LineWin.CloudRM5.RequestStrings) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.RadniNalozi_ProvjeraStatusa
            ' RequestStrings has just the two fields set in the overload below. The reply comes in
            ' the same RobnoResponse wrapper that StanjeArtiklaPoSkladistima uses.
            Return MyBase.Channel.RadniNalozi_ProvjeraStatusa(request)
        End Function
        
        ''' <summary>
        ''' Niz_IDjeva is passed through as one unchanged string; its format is set by the service
        ''' and not checked here.
        ''' </summary>
        Public Overloads Function RadniNalozi_ProvjeraStatusa(ByVal FirmaID As String, ByVal Niz_IDjeva As String, ByRef sMessage As String) As System.Data.DataTable
            ' Only two fields are set. A Nothing Niz_IDjeva is sent as it is, and whatever the
            ' service does with it comes back through sMessage or as a fault.
            Dim req As LineWin.CloudRM5.RequestStrings = New LineWin.CloudRM5.RequestStrings()
            req.FirmaID = FirmaID
            req.Niz_IDjeva = Niz_IDjeva
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).RadniNalozi_ProvjeraStatusa(req)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' This is the request-level Begin. The FirmaID and Niz_IDjeva overload below builds a
        ''' RequestStrings and comes through here, so both Begin paths share one channel call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginRadniNalozi_ProvjeraStatusa(ByVal request As LineWin.CloudRM5.RequestStrings, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRadniNalozi_ProvjeraStatusa
            Return MyBase.Channel.BeginRadniNalozi_ProvjeraStatusa(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' This Begin overload builds the same two-field request as the blocking convenience form.
        ''' The reply must be collected with one of the EndRadniNalozi_ProvjeraStatusa overloads.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginRadniNalozi_ProvjeraStatusa(ByVal FirmaID As String, ByVal Niz_IDjeva As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim req As LineWin.CloudRM5.RequestStrings = New LineWin.CloudRM5.RequestStrings()
            req.FirmaID = FirmaID
            req.Niz_IDjeva = Niz_IDjeva
            Return CType(Me,LineWin.CloudRM5.ICloudRM5).BeginRadniNalozi_ProvjeraStatusa(req, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndRadniNalozi_ProvjeraStatusa(ByVal result As System.IAsyncResult) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.EndRadniNalozi_ProvjeraStatusa
            Return MyBase.Channel.EndRadniNalozi_ProvjeraStatusa(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndRadniNalozi_ProvjeraStatusa(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).EndRadniNalozi_ProvjeraStatusa(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Both slots hold strings. If FirmaID and Niz_IDjeva were swapped in the Async array,
        ''' nothing on this side would notice, and the service would get each value in the other's
        ''' place.
        ''' </summary>
        Private Function OnBeginRadniNalozi_ProvjeraStatusa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Niz_IDjeva As String = CType(inValues(1),String)
            Return Me.BeginRadniNalozi_ProvjeraStatusa(FirmaID, Niz_IDjeva, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNalozi_ProvjeraStatusa(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndRadniNalozi_ProvjeraStatusa(result, sMessage)
            ' Results order is sMessage at 0 and the DataTable at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnRadniNalozi_ProvjeraStatusaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_ProvjeraStatusaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_ProvjeraStatusaCompleted(Me, New RadniNalozi_ProvjeraStatusaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Replies to several status checks started through this overload cannot be matched by
        ''' UserState. Use the overload that takes userState for that.
        ''' </summary>
        Public Overloads Sub RadniNalozi_ProvjeraStatusaAsync(ByVal FirmaID As String, ByVal Niz_IDjeva As String)
            Me.RadniNalozi_ProvjeraStatusaAsync(FirmaID, Niz_IDjeva, Nothing)
        End Sub
        
        Public Overloads Sub RadniNalozi_ProvjeraStatusaAsync(ByVal FirmaID As String, ByVal Niz_IDjeva As String, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_ProvjeraStatusaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_ProvjeraStatusaDelegate = AddressOf Me.OnBeginRadniNalozi_ProvjeraStatusa
            End If
            If (Me.onEndRadniNalozi_ProvjeraStatusaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_ProvjeraStatusaDelegate = AddressOf Me.OnEndRadniNalozi_ProvjeraStatusa
            End If
            If (Me.onRadniNalozi_ProvjeraStatusaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_ProvjeraStatusaCompletedDelegate = AddressOf Me.OnRadniNalozi_ProvjeraStatusaCompleted
            End If
            ' Two inputs in the order OnBeginRadniNalozi_ProvjeraStatusa reads them: FirmaID at 0,
            ' Niz_IDjeva at 1.
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_ProvjeraStatusaDelegate, New Object() {FirmaID, Niz_IDjeva}, Me.onEndRadniNalozi_ProvjeraStatusaDelegate, Me.onRadniNalozi_ProvjeraStatusaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' This is the request form for the second operation that uses RequestStrings. It returns
        ''' the full RobnoResponse, and the splitting overload below unpacks it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function RadniNalozi_ProvjeraEUProrijekla(ByVal request As LineWin.CloudRM5.RequestStrings) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.RadniNalozi_ProvjeraEUProrijekla
            Return MyBase.Channel.RadniNalozi_ProvjeraEUProrijekla(request)
        End Function
        
        ''' <summary>
        ''' Same request type and response shape as RadniNalozi_ProvjeraStatusa; only the service
        ''' operation differs, so both return sMessage plus a DataTable.
        ''' </summary>
        Public Overloads Function RadniNalozi_ProvjeraEUProrijekla(ByVal FirmaID As String, ByVal Niz_IDjeva As String, ByRef sMessage As String) As System.Data.DataTable
            ' The request object is built exactly as for the status check. Only the operation
            ' called decides what the service does with it.
            Dim req As LineWin.CloudRM5.RequestStrings = New LineWin.CloudRM5.RequestStrings()
            req.FirmaID = FirmaID
            req.Niz_IDjeva = Niz_IDjeva
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).RadniNalozi_ProvjeraEUProrijekla(req)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginRadniNalozi_ProvjeraEUProrijekla(ByVal request As LineWin.CloudRM5.RequestStrings, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRadniNalozi_ProvjeraEUProrijekla
            Return MyBase.Channel.BeginRadniNalozi_ProvjeraEUProrijekla(request, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function BeginRadniNalozi_ProvjeraEUProrijekla(ByVal FirmaID As String, ByVal Niz_IDjeva As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim req As LineWin.CloudRM5.RequestStrings = New LineWin.CloudRM5.RequestStrings()
            req.FirmaID = FirmaID
            req.Niz_IDjeva = Niz_IDjeva
            Return CType(Me,LineWin.CloudRM5.ICloudRM5).BeginRadniNalozi_ProvjeraEUProrijekla(req, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndRadniNalozi_ProvjeraEUProrijekla(ByVal result As System.IAsyncResult) As LineWin.CloudRM5.RobnoResponse Implements LineWin.CloudRM5.ICloudRM5.EndRadniNalozi_ProvjeraEUProrijekla
            Return MyBase.Channel.EndRadniNalozi_ProvjeraEUProrijekla(result)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Overloads Function EndRadniNalozi_ProvjeraEUProrijekla(ByVal result As System.IAsyncResult, ByRef sMessage As String) As System.Data.DataTable
            ' As in the other splitting Ends, a fault thrown here leaves sMessage untouched,
            ' because the assignment after it never runs.
            Dim retVal As LineWin.CloudRM5.RobnoResponse = CType(Me,LineWin.CloudRM5.ICloudRM5).EndRadniNalozi_ProvjeraEUProrijekla(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        Private Function OnBeginRadniNalozi_ProvjeraEUProrijekla(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Niz_IDjeva As String = CType(inValues(1),String)
            Return Me.BeginRadniNalozi_ProvjeraEUProrijekla(FirmaID, Niz_IDjeva, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNalozi_ProvjeraEUProrijekla(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataTable = Me.EndRadniNalozi_ProvjeraEUProrijekla(result, sMessage)
            ' Results order is sMessage at 0 and the DataTable at 1, as for the status check.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnRadniNalozi_ProvjeraEUProrijeklaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_ProvjeraEUProrijeklaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_ProvjeraEUProrijeklaCompleted(Me, New RadniNalozi_ProvjeraEUProrijeklaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RadniNalozi_ProvjeraEUProrijeklaAsync(ByVal FirmaID As String, ByVal Niz_IDjeva As String)
            Me.RadniNalozi_ProvjeraEUProrijeklaAsync(FirmaID, Niz_IDjeva, Nothing)
        End Sub
        
        Public Overloads Sub RadniNalozi_ProvjeraEUProrijeklaAsync(ByVal FirmaID As String, ByVal Niz_IDjeva As String, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_ProvjeraEUProrijeklaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_ProvjeraEUProrijeklaDelegate = AddressOf Me.OnBeginRadniNalozi_ProvjeraEUProrijekla
            End If
            If (Me.onEndRadniNalozi_ProvjeraEUProrijeklaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_ProvjeraEUProrijeklaDelegate = AddressOf Me.OnEndRadniNalozi_ProvjeraEUProrijekla
            End If
            If (Me.onRadniNalozi_ProvjeraEUProrijeklaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_ProvjeraEUProrijeklaCompletedDelegate = AddressOf Me.OnRadniNalozi_ProvjeraEUProrijeklaCompleted
            End If
            ' The two values are read back by OnBeginRadniNalozi_ProvjeraEUProrijekla at indexes 0
            ' and 1. userState travels outside the array.
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_ProvjeraEUProrijeklaDelegate, New Object() {FirmaID, Niz_IDjeva}, Me.onEndRadniNalozi_ProvjeraEUProrijeklaDelegate, Me.onRadniNalozi_ProvjeraEUProrijeklaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a Short whose meaning is decided by the service; this client passes it on
        ''' without interpreting it.
        ''' </summary>
        Public Function DaLiRadniNalogSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal idOtacID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short) As Short Implements LineWin.CloudRM5.ICloudRM5.DaLiRadniNalogSaOvimBrojemVecPostoji
            ' idZagalavljaZbogModify and idOtacID are adjacent Integers passed by position, so
            ' only this call keeps their order matched to the contract. The line continuation just
            ' wraps the list, and Godina is still the sixth argument.
            Return MyBase.Channel.DaLiRadniNalogSaOvimBrojemVecPostoji(FirmaID, Skladiste, idZagalavljaZbogModify, idOtacID, BrojDokumenta, _
                    Godina)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDaLiRadniNalogSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal idOtacID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginDaLiRadniNalogSaOvimBrojemVecPostoji
            Return MyBase.Channel.BeginDaLiRadniNalogSaOvimBrojemVecPostoji(FirmaID, Skladiste, idZagalavljaZbogModify, idOtacID, BrojDokumenta, _
                    Godina, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDaLiRadniNalogSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudRM5.ICloudRM5.EndDaLiRadniNalogSaOvimBrojemVecPostoji
            ' The Short is returned exactly as the service sent it. No Boolean or other conversion
            ' happens on this side.
            Return MyBase.Channel.EndDaLiRadniNalogSaOvimBrojemVecPostoji(result)
        End Function
        
        ''' <summary>
        ''' Six inputs. BrojDokumenta is the only string after FirmaID, at index 4, and Godina is
        ''' the Short at index 5.
        ''' </summary>
        Private Function OnBeginDaLiRadniNalogSaOvimBrojemVecPostoji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim idZagalavljaZbogModify As Integer = CType(inValues(2),Integer)
            Dim idOtacID As Integer = CType(inValues(3),Integer)
            Dim BrojDokumenta As String = CType(inValues(4),String)
            Dim Godina As Short = CType(inValues(5),Short)
            Return Me.BeginDaLiRadniNalogSaOvimBrojemVecPostoji(FirmaID, Skladiste, idZagalavljaZbogModify, idOtacID, BrojDokumenta, Godina, callback, _
                    asyncState)
        End Function
        
        Private Function OnEndDaLiRadniNalogSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Short = Me.EndDaLiRadniNalogSaOvimBrojemVecPostoji(result)
            ' Results holds the boxed Short at index 0; reading it back as another integer type
            ' needs an explicit conversion under Option Strict.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnDaLiRadniNalogSaOvimBrojemVecPostojiCompleted(ByVal state As Object)
            If (Not (Me.DaLiRadniNalogSaOvimBrojemVecPostojiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent DaLiRadniNalogSaOvimBrojemVecPostojiCompleted(Me, New DaLiRadniNalogSaOvimBrojemVecPostojiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub DaLiRadniNalogSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal idOtacID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short)
            Me.DaLiRadniNalogSaOvimBrojemVecPostojiAsync(FirmaID, Skladiste, idZagalavljaZbogModify, idOtacID, BrojDokumenta, Godina, Nothing)
        End Sub
        
        Public Overloads Sub DaLiRadniNalogSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal idOtacID As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal userState As Object)
            If (Me.onBeginDaLiRadniNalogSaOvimBrojemVecPostojiDelegate Is Nothing) Then
                Me.onBeginDaLiRadniNalogSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnBeginDaLiRadniNalogSaOvimBrojemVecPostoji
            End If
            If (Me.onEndDaLiRadniNalogSaOvimBrojemVecPostojiDelegate Is Nothing) Then
                Me.onEndDaLiRadniNalogSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnEndDaLiRadniNalogSaOvimBrojemVecPostoji
            End If
            If (Me.onDaLiRadniNalogSaOvimBrojemVecPostojiCompletedDelegate Is Nothing) Then
                Me.onDaLiRadniNalogSaOvimBrojemVecPostojiCompletedDelegate = AddressOf Me.OnDaLiRadniNalogSaOvimBrojemVecPostojiCompleted
            End If
            ' The array holds six values at indexes 0 to 5, as
            ' OnBeginDaLiRadniNalogSaOvimBrojemVecPostoji reads them. The Integer pair sits at 2
            ' and 3, and the Short Godina is last.
            MyBase.InvokeAsync(Me.onBeginDaLiRadniNalogSaOvimBrojemVecPostojiDelegate, New Object() {FirmaID, Skladiste, idZagalavljaZbogModify, idOtacID, BrojDokumenta, Godina}, Me.onEndDaLiRadniNalogSaOvimBrojemVecPostojiDelegate, Me.onDaLiRadniNalogSaOvimBrojemVecPostojiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is both sent to the service and overwritten by the message it returns, while
        ''' the DataSet is the function's return value. Both come from the same call.
        ''' </summary>
        Public Function Report_KarticaRMSimple(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal VrstaCijene As Short, ByVal SamoTekuciPeriod As Boolean, ByVal ImaLicencuLom As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.Report_KarticaRMSimple
            ' Ten arguments are passed, with sMessage last and ByRef. The returned DataSet and the
            ' updated sMessage both arrive when this single channel call returns.
            Return MyBase.Channel.Report_KarticaRMSimple(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, VrstaCijene, SamoTekuciPeriod, ImaLicencuLom, _
                    sMessage)
        End Function
        
        ''' <summary>
        ''' ByRef sMessage is only the input value on this path; the reply's message comes out of
        ''' EndReport_KarticaRMSimple.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_KarticaRMSimple(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal VrstaCijene As Short, ByVal SamoTekuciPeriod As Boolean, ByVal ImaLicencuLom As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginReport_KarticaRMSimple
            Return MyBase.Channel.BeginReport_KarticaRMSimple(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, VrstaCijene, SamoTekuciPeriod, _
                    ImaLicencuLom, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is listed before the IAsyncResult and overwrites whatever the caller's variable
        ''' held.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_KarticaRMSimple(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndReport_KarticaRMSimple
            ' The reply fills sMessage, which comes first in the parameter list, and the DataSet
            ' is the return value. Both come from the one reply that result refers to.
            Return MyBase.Channel.EndReport_KarticaRMSimple(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Ten input slots: two Booleans at indexes 3 and 7 and three Shorts at 2, 6 and 8. The
        ''' array built in Report_KarticaRMSimpleAsync must keep these positions, since a Short and
        ''' a Boolean in each other's place could still convert.
        ''' </summary>
        Private Function OnBeginReport_KarticaRMSimple(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim WithDnevna As Boolean = CType(inValues(3),Boolean)
            Dim Jezik As String = CType(inValues(4),String)
            Dim Datum As Date = CType(inValues(5),Date)
            Dim VrstaCijene As Short = CType(inValues(6),Short)
            Dim SamoTekuciPeriod As Boolean = CType(inValues(7),Boolean)
            Dim ImaLicencuLom As Short = CType(inValues(8),Short)
            ' Index 9 is the sMessage value sent along with the request; this local is not read
            ' back after Begin.
            Dim sMessage As String = CType(inValues(9),String)
            Return Me.BeginReport_KarticaRMSimple(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, VrstaCijene, SamoTekuciPeriod, ImaLicencuLom, _
                    sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndReport_KarticaRMSimple(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_KarticaRMSimple(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1. A DataSet, not a DataTable, is
            ' returned here, so handlers cast index 1 accordingly.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnReport_KarticaRMSimpleCompleted(ByVal state As Object)
            If (Not (Me.Report_KarticaRMSimpleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_KarticaRMSimpleCompleted(Me, New Report_KarticaRMSimpleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal on the Async path and is only sent as the input value. The message the
        ''' service returns is found at index 0 of the results passed to
        ''' Report_KarticaRMSimpleCompleted, not in the caller's variable.
        ''' </summary>
        Public Overloads Sub Report_KarticaRMSimpleAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal VrstaCijene As Short, ByVal SamoTekuciPeriod As Boolean, ByVal ImaLicencuLom As Short, ByVal sMessage As String)
            ' The line continuation only wraps the call. sMessage is the tenth argument and
            ' Nothing is the userState.
            Me.Report_KarticaRMSimpleAsync(Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, VrstaCijene, SamoTekuciPeriod, ImaLicencuLom, _
                    sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Report_KarticaRMSimpleAsync(ByVal Firma As String, ByVal Sifra As String, ByVal Skladiste As Short, ByVal WithDnevna As Boolean, ByVal Jezik As String, ByVal Datum As Date, ByVal VrstaCijene As Short, ByVal SamoTekuciPeriod As Boolean, ByVal ImaLicencuLom As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_KarticaRMSimpleDelegate Is Nothing) Then
                Me.onBeginReport_KarticaRMSimpleDelegate = AddressOf Me.OnBeginReport_KarticaRMSimple
            End If
            If (Me.onEndReport_KarticaRMSimpleDelegate Is Nothing) Then
                Me.onEndReport_KarticaRMSimpleDelegate = AddressOf Me.OnEndReport_KarticaRMSimple
            End If
            If (Me.onReport_KarticaRMSimpleCompletedDelegate Is Nothing) Then
                Me.onReport_KarticaRMSimpleCompletedDelegate = AddressOf Me.OnReport_KarticaRMSimpleCompleted
            End If
            ' sMessage at index 9 is the last input. userState is passed to InvokeAsync separately
            ' and never appears in the array.
            MyBase.InvokeAsync(Me.onBeginReport_KarticaRMSimpleDelegate, New Object() {Firma, Sifra, Skladiste, WithDnevna, Jezik, Datum, VrstaCijene, SamoTekuciPeriod, ImaLicencuLom, sMessage}, Me.onEndReport_KarticaRMSimpleDelegate, Me.onReport_KarticaRMSimpleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes FirmaID, zagID and otacZagID and returns a string, the same shape as
        ''' RadniNalozi_DodavanjeNaimenovanja; only the service operation differs.
        ''' </summary>
        Public Function RadniNalozi_RazduzivanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer) As String Implements LineWin.CloudRM5.ICloudRM5.RadniNalozi_RazduzivanjeNaimenovanja
            ' zagID and otacZagID are both Integer, so their order cannot be checked at compile
            ' time.
            Return MyBase.Channel.RadniNalozi_RazduzivanjeNaimenovanja(FirmaID, zagID, otacZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_RazduzivanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRadniNalozi_RazduzivanjeNaimenovanja
            Return MyBase.Channel.BeginRadniNalozi_RazduzivanjeNaimenovanja(FirmaID, zagID, otacZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_RazduzivanjeNaimenovanja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndRadniNalozi_RazduzivanjeNaimenovanja
            Return MyBase.Channel.EndRadniNalozi_RazduzivanjeNaimenovanja(result)
        End Function
        
        Private Function OnBeginRadniNalozi_RazduzivanjeNaimenovanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zagID As Integer = CType(inValues(1),Integer)
            Dim otacZagID As Integer = CType(inValues(2),Integer)
            Return Me.BeginRadniNalozi_RazduzivanjeNaimenovanja(FirmaID, zagID, otacZagID, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNalozi_RazduzivanjeNaimenovanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRadniNalozi_RazduzivanjeNaimenovanja(result)
            ' Results holds the returned string at index 0.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event args wrap a one-element array whose index 0 holds the returned string.
        ''' </summary>
        Private Sub OnRadniNalozi_RazduzivanjeNaimenovanjaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_RazduzivanjeNaimenovanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_RazduzivanjeNaimenovanjaCompleted(Me, New RadniNalozi_RazduzivanjeNaimenovanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RadniNalozi_RazduzivanjeNaimenovanjaAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer)
            Me.RadniNalozi_RazduzivanjeNaimenovanjaAsync(FirmaID, zagID, otacZagID, Nothing)
        End Sub
        
        Public Overloads Sub RadniNalozi_RazduzivanjeNaimenovanjaAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_RazduzivanjeNaimenovanjaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_RazduzivanjeNaimenovanjaDelegate = AddressOf Me.OnBeginRadniNalozi_RazduzivanjeNaimenovanja
            End If
            If (Me.onEndRadniNalozi_RazduzivanjeNaimenovanjaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_RazduzivanjeNaimenovanjaDelegate = AddressOf Me.OnEndRadniNalozi_RazduzivanjeNaimenovanja
            End If
            If (Me.onRadniNalozi_RazduzivanjeNaimenovanjaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_RazduzivanjeNaimenovanjaCompletedDelegate = AddressOf Me.OnRadniNalozi_RazduzivanjeNaimenovanjaCompleted
            End If
            ' The array has three values. The DodavanjeNaimenovanja Async method uses the same
            ' layout, but each operation has its own delegates and event, so their replies never
            ' cross.
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_RazduzivanjeNaimenovanjaDelegate, New Object() {FirmaID, zagID, otacZagID}, Me.onEndRadniNalozi_RazduzivanjeNaimenovanjaDelegate, Me.onRadniNalozi_RazduzivanjeNaimenovanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameters and string return as RadniNalozi_RazduzivanjeNaimenovanja, but a
        ''' different service operation. Calling the wrong one raises no error on this side.
        ''' </summary>
        Public Function RadniNalozi_DodavanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer) As String Implements LineWin.CloudRM5.ICloudRM5.RadniNalozi_DodavanjeNaimenovanja
            ' The signature is identical to RadniNalozi_RazduzivanjeNaimenovanja, so calling one
            ' in place of the other compiles and sends a request to the wrong operation with no
            ' error here.
            Return MyBase.Channel.RadniNalozi_DodavanjeNaimenovanja(FirmaID, zagID, otacZagID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_DodavanjeNaimenovanja(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRadniNalozi_DodavanjeNaimenovanja
            Return MyBase.Channel.BeginRadniNalozi_DodavanjeNaimenovanja(FirmaID, zagID, otacZagID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_DodavanjeNaimenovanja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndRadniNalozi_DodavanjeNaimenovanja
            Return MyBase.Channel.EndRadniNalozi_DodavanjeNaimenovanja(result)
        End Function
        
        Private Function OnBeginRadniNalozi_DodavanjeNaimenovanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zagID As Integer = CType(inValues(1),Integer)
            Dim otacZagID As Integer = CType(inValues(2),Integer)
            Return Me.BeginRadniNalozi_DodavanjeNaimenovanja(FirmaID, zagID, otacZagID, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNalozi_DodavanjeNaimenovanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRadniNalozi_DodavanjeNaimenovanja(result)
            ' Results holds the returned string at index 0.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnRadniNalozi_DodavanjeNaimenovanjaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_DodavanjeNaimenovanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_DodavanjeNaimenovanjaCompleted(Me, New RadniNalozi_DodavanjeNaimenovanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing here, so a handler cannot tell overlapping calls of this operation
        ''' apart by UserState.
        ''' </summary>
        Public Overloads Sub RadniNalozi_DodavanjeNaimenovanjaAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer)
            Me.RadniNalozi_DodavanjeNaimenovanjaAsync(FirmaID, zagID, otacZagID, Nothing)
        End Sub
        
        Public Overloads Sub RadniNalozi_DodavanjeNaimenovanjaAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_DodavanjeNaimenovanjaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_DodavanjeNaimenovanjaDelegate = AddressOf Me.OnBeginRadniNalozi_DodavanjeNaimenovanja
            End If
            If (Me.onEndRadniNalozi_DodavanjeNaimenovanjaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_DodavanjeNaimenovanjaDelegate = AddressOf Me.OnEndRadniNalozi_DodavanjeNaimenovanja
            End If
            If (Me.onRadniNalozi_DodavanjeNaimenovanjaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_DodavanjeNaimenovanjaCompletedDelegate = AddressOf Me.OnRadniNalozi_DodavanjeNaimenovanjaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_DodavanjeNaimenovanjaDelegate, New Object() {FirmaID, zagID, otacZagID}, Me.onEndRadniNalozi_DodavanjeNaimenovanjaDelegate, Me.onRadniNalozi_DodavanjeNaimenovanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' DS travels to the service as a DataSet argument. isAllPrices is a Short, not a Boolean,
        ''' so any Short value is accepted here.
        ''' </summary>
        Public Function Revalorizacija(ByVal FirmaID As String, ByVal Sklad As Short, ByVal ZagID As Integer, ByVal Datum As Date, ByVal DS As System.Data.DataSet, ByVal isAllPrices As Short) As String Implements LineWin.CloudRM5.ICloudRM5.Revalorizacija
            ' isAllPrices is sent as a Short with no mapping to 0 or 1 on this side. A value such
            ' as 2 reaches the service as 2.
            Return MyBase.Channel.Revalorizacija(FirmaID, Sklad, ZagID, Datum, DS, isAllPrices)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRevalorizacija(ByVal FirmaID As String, ByVal Sklad As Short, ByVal ZagID As Integer, ByVal Datum As Date, ByVal DS As System.Data.DataSet, ByVal isAllPrices As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRevalorizacija
            Return MyBase.Channel.BeginRevalorizacija(FirmaID, Sklad, ZagID, Datum, DS, isAllPrices, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRevalorizacija(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndRevalorizacija
            Return MyBase.Channel.EndRevalorizacija(result)
        End Function
        
        Private Function OnBeginRevalorizacija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sklad As Short = CType(inValues(1),Short)
            Dim ZagID As Integer = CType(inValues(2),Integer)
            Dim Datum As Date = CType(inValues(3),Date)
            ' Index 4 must hold a DataSet or Nothing; CType to DataSet throws InvalidCastException
            ' for any other object.
            Dim DS As System.Data.DataSet = CType(inValues(4),System.Data.DataSet)
            ' isAllPrices is the last slot, index 5, right after the DataSet at index 4.
            Dim isAllPrices As Short = CType(inValues(5),Short)
            Return Me.BeginRevalorizacija(FirmaID, Sklad, ZagID, Datum, DS, isAllPrices, callback, asyncState)
        End Function
        
        Private Function OnEndRevalorizacija(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRevalorizacija(result)
            ' Results holds the returned string at index 0.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The results are a one-element array holding the string, and the event args wrap it as it
        ''' is.
        ''' </summary>
        Private Sub OnRevalorizacijaCompleted(ByVal state As Object)
            If (Not (Me.RevalorizacijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent RevalorizacijaCompleted(Me, New RevalorizacijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RevalorizacijaAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal ZagID As Integer, ByVal Datum As Date, ByVal DS As System.Data.DataSet, ByVal isAllPrices As Short)
            Me.RevalorizacijaAsync(FirmaID, Sklad, ZagID, Datum, DS, isAllPrices, Nothing)
        End Sub
        
        Public Overloads Sub RevalorizacijaAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal ZagID As Integer, ByVal Datum As Date, ByVal DS As System.Data.DataSet, ByVal isAllPrices As Short, ByVal userState As Object)
            If (Me.onBeginRevalorizacijaDelegate Is Nothing) Then
                Me.onBeginRevalorizacijaDelegate = AddressOf Me.OnBeginRevalorizacija
            End If
            If (Me.onEndRevalorizacijaDelegate Is Nothing) Then
                Me.onEndRevalorizacijaDelegate = AddressOf Me.OnEndRevalorizacija
            End If
            If (Me.onRevalorizacijaCompletedDelegate Is Nothing) Then
                Me.onRevalorizacijaCompletedDelegate = AddressOf Me.OnRevalorizacijaCompleted
            End If
            ' DS is held in the array until the begin delegate runs, in the order
            ' OnBeginRevalorizacija expects.
            MyBase.InvokeAsync(Me.onBeginRevalorizacijaDelegate, New Object() {FirmaID, Sklad, ZagID, Datum, DS, isAllPrices}, Me.onEndRevalorizacijaDelegate, Me.onRevalorizacijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Datum and OdDat are both dates and reach the service in the order given here. The
        ''' compiler cannot catch a swap, so callers keep the order.
        ''' </summary>
        Public Function Revalorizacija_PopulateGrid(ByVal FirmaID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal OdDat As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.Revalorizacija_PopulateGrid
            ' sMessage travels both ways and the DataSet is the return value. Datum comes before
            ' OdDat in the argument list.
            Return MyBase.Channel.Revalorizacija_PopulateGrid(FirmaID, Sklad, Datum, OdDat, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRevalorizacija_PopulateGrid(ByVal FirmaID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal OdDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRevalorizacija_PopulateGrid
            Return MyBase.Channel.BeginRevalorizacija_PopulateGrid(FirmaID, Sklad, Datum, OdDat, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRevalorizacija_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndRevalorizacija_PopulateGrid
            ' ByRef sMessage comes first in End, the same order used by every report End here.
            ' result comes second.
            Return MyBase.Channel.EndRevalorizacija_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Datum at index 2 and OdDat at index 3 are both Dates, so no cast would catch them being
        ''' read the wrong way round.
        ''' </summary>
        Private Function OnBeginRevalorizacija_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sklad As Short = CType(inValues(1),Short)
            Dim Datum As Date = CType(inValues(2),Date)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginRevalorizacija_PopulateGrid(FirmaID, Sklad, Datum, OdDat, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndRevalorizacija_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndRevalorizacija_PopulateGrid(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnRevalorizacija_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.Revalorizacija_PopulateGridCompletedEvent) Is Nothing) Then
                ' Handlers read the DataSet at index 1 and the message at index 0.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Revalorizacija_PopulateGridCompleted(Me, New Revalorizacija_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Revalorizacija_PopulateGridAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal OdDat As Date, ByVal sMessage As String)
            Me.Revalorizacija_PopulateGridAsync(FirmaID, Sklad, Datum, OdDat, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Revalorizacija_PopulateGridAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal Datum As Date, ByVal OdDat As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginRevalorizacija_PopulateGridDelegate Is Nothing) Then
                Me.onBeginRevalorizacija_PopulateGridDelegate = AddressOf Me.OnBeginRevalorizacija_PopulateGrid
            End If
            If (Me.onEndRevalorizacija_PopulateGridDelegate Is Nothing) Then
                Me.onEndRevalorizacija_PopulateGridDelegate = AddressOf Me.OnEndRevalorizacija_PopulateGrid
            End If
            If (Me.onRevalorizacija_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onRevalorizacija_PopulateGridCompletedDelegate = AddressOf Me.OnRevalorizacija_PopulateGridCompleted
            End If
            ' sMessage at index 4 is only the value sent with the request. The reply's message
            ' comes back at index 0 of the results.
            MyBase.InvokeAsync(Me.onBeginRevalorizacija_PopulateGridDelegate, New Object() {FirmaID, Sklad, Datum, OdDat, sMessage}, Me.onEndRevalorizacija_PopulateGridDelegate, Me.onRevalorizacija_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns an Integer together with sMessage through the ByRef parameter.
        ''' </summary>
        Public Function CijepanjeDokumneta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal StaNiz As String, ByRef sMessage As String) As Integer Implements LineWin.CloudRM5.ICloudRM5.CijepanjeDokumneta
            ' The Integer result and sMessage come from the same reply. StaNiz is one string
            ' passed through unchanged.
            Return MyBase.Channel.CijepanjeDokumneta(FirmaID, ZagID, StaNiz, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCijepanjeDokumneta(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal StaNiz As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginCijepanjeDokumneta
            Return MyBase.Channel.BeginCijepanjeDokumneta(FirmaID, ZagID, StaNiz, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCijepanjeDokumneta(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRM5.ICloudRM5.EndCijepanjeDokumneta
            Return MyBase.Channel.EndCijepanjeDokumneta(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three inputs are followed by sMessage at index 3, and it is sent along like the other
        ''' inputs.
        ''' </summary>
        Private Function OnBeginCijepanjeDokumneta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim StaNiz As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginCijepanjeDokumneta(FirmaID, ZagID, StaNiz, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndCijepanjeDokumneta(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            ' End writes sMessage before the Integer is boxed into the array, so both slots
            ' reflect the same reply.
            Dim retVal As Integer = Me.EndCijepanjeDokumneta(sMessage, result)
            ' Results order is sMessage at 0 and the boxed Integer at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnCijepanjeDokumnetaCompleted(ByVal state As Object)
            If (Not (Me.CijepanjeDokumnetaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                ' Handlers find the Integer boxed at index 1, after sMessage. Reading it as
                ' another integer type needs an explicit conversion under Option Strict.
                RaiseEvent CijepanjeDokumnetaCompleted(Me, New CijepanjeDokumnetaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub CijepanjeDokumnetaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal StaNiz As String, ByVal sMessage As String)
            Me.CijepanjeDokumnetaAsync(FirmaID, ZagID, StaNiz, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub CijepanjeDokumnetaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal StaNiz As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginCijepanjeDokumnetaDelegate Is Nothing) Then
                Me.onBeginCijepanjeDokumnetaDelegate = AddressOf Me.OnBeginCijepanjeDokumneta
            End If
            If (Me.onEndCijepanjeDokumnetaDelegate Is Nothing) Then
                Me.onEndCijepanjeDokumnetaDelegate = AddressOf Me.OnEndCijepanjeDokumneta
            End If
            If (Me.onCijepanjeDokumnetaCompletedDelegate Is Nothing) Then
                Me.onCijepanjeDokumnetaCompletedDelegate = AddressOf Me.OnCijepanjeDokumnetaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCijepanjeDokumnetaDelegate, New Object() {FirmaID, ZagID, StaNiz, sMessage}, Me.onEndCijepanjeDokumnetaDelegate, Me.onCijepanjeDokumnetaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameters as ZZO_Report. NizSkladista is one string of warehouses passed through
        ''' unchanged; the date range runs from OdDat to DoDat in that order.
        ''' </summary>
        Public Function FZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.FZO_Report
            Return MyBase.Channel.FZO_Report(FirmaID, OdDat, DoDat, NizSkladista, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginFZO_Report
            Return MyBase.Channel.BeginFZO_Report(FirmaID, OdDat, DoDat, NizSkladista, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFZO_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndFZO_Report
            Return MyBase.Channel.EndFZO_Report(sMessage, result)
        End Function
        
        ''' <summary>
        ''' OdDat at index 1 and DoDat at index 2 are both Dates, so reading them the other way
        ''' round would not throw.
        ''' </summary>
        Private Function OnBeginFZO_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizSkladista As String = CType(inValues(3),String)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginFZO_Report(FirmaID, OdDat, DoDat, NizSkladista, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndFZO_Report(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndFZO_Report(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The results hold the message at index 0 and the DataSet at index 1, the same layout
        ''' ZZO_ReportCompleted uses.
        ''' </summary>
        Private Sub OnFZO_ReportCompleted(ByVal state As Object)
            If (Not (Me.FZO_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent FZO_ReportCompleted(Me, New FZO_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub FZO_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal sMessage As String)
            Me.FZO_ReportAsync(FirmaID, OdDat, DoDat, NizSkladista, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub FZO_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFZO_ReportDelegate Is Nothing) Then
                Me.onBeginFZO_ReportDelegate = AddressOf Me.OnBeginFZO_Report
            End If
            If (Me.onEndFZO_ReportDelegate Is Nothing) Then
                Me.onEndFZO_ReportDelegate = AddressOf Me.OnEndFZO_Report
            End If
            If (Me.onFZO_ReportCompletedDelegate Is Nothing) Then
                Me.onFZO_ReportCompletedDelegate = AddressOf Me.OnFZO_ReportCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFZO_ReportDelegate, New Object() {FirmaID, OdDat, DoDat, NizSkladista, sMessage}, Me.onEndFZO_ReportDelegate, Me.onFZO_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' NizSkladista, NizGrupa and xNizVD are three list strings passed through unchanged, in
        ''' that order. VS is a Short.
        ''' </summary>
        Public Function Kalo_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal NizGrupa As String, ByVal xNizVD As String, ByVal VS As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.Kalo_Report
            Return MyBase.Channel.Kalo_Report(FirmaID, OdDat, DoDat, NizSkladista, NizGrupa, xNizVD, VS, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalo_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal NizGrupa As String, ByVal xNizVD As String, ByVal VS As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginKalo_Report
            Return MyBase.Channel.BeginKalo_Report(FirmaID, OdDat, DoDat, NizSkladista, NizGrupa, xNizVD, VS, sMessage, callback, _
                    asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalo_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndKalo_Report
            Return MyBase.Channel.EndKalo_Report(sMessage, result)
        End Function
        
        Private Function OnBeginKalo_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizSkladista As String = CType(inValues(3),String)
            Dim NizGrupa As String = CType(inValues(4),String)
            Dim xNizVD As String = CType(inValues(5),String)
            ' VS at index 6 is followed by sMessage at index 7; the Async method builds the array
            ' in exactly this order.
            Dim VS As Short = CType(inValues(6),Short)
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginKalo_Report(FirmaID, OdDat, DoDat, NizSkladista, NizGrupa, xNizVD, VS, sMessage, callback, _
                    asyncState)
        End Function
        
        Private Function OnEndKalo_Report(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKalo_Report(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Kalo_ReportCompleted wraps the two-element array from OnEndKalo_Report, with the message
        ''' first and the DataSet second.
        ''' </summary>
        Private Sub OnKalo_ReportCompleted(ByVal state As Object)
            If (Not (Me.Kalo_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalo_ReportCompleted(Me, New Kalo_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Kalo_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal NizGrupa As String, ByVal xNizVD As String, ByVal VS As Short, ByVal sMessage As String)
            Me.Kalo_ReportAsync(FirmaID, OdDat, DoDat, NizSkladista, NizGrupa, xNizVD, VS, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Kalo_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal NizGrupa As String, ByVal xNizVD As String, ByVal VS As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKalo_ReportDelegate Is Nothing) Then
                Me.onBeginKalo_ReportDelegate = AddressOf Me.OnBeginKalo_Report
            End If
            If (Me.onEndKalo_ReportDelegate Is Nothing) Then
                Me.onEndKalo_ReportDelegate = AddressOf Me.OnEndKalo_Report
            End If
            If (Me.onKalo_ReportCompletedDelegate Is Nothing) Then
                Me.onKalo_ReportCompletedDelegate = AddressOf Me.OnKalo_ReportCompleted
            End If
            ' The array holds eight values: the three list strings at indexes 3 to 5, VS at 6 and
            ' sMessage at 7.
            MyBase.InvokeAsync(Me.onBeginKalo_ReportDelegate, New Object() {FirmaID, OdDat, DoDat, NizSkladista, NizGrupa, xNizVD, VS, sMessage}, Me.onEndKalo_ReportDelegate, Me.onKalo_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' One-way from the caller's view: no return value and no ByRef output. Knjizeno is an
        ''' Integer sent as given.
        ''' </summary>
        Public Sub RadniNaloziServisiranja_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Integer) Implements LineWin.CloudRM5.ICloudRM5.RadniNaloziServisiranja_Zakljuci
            ' Nothing is returned, so when this call finishes normally it means only that the
            ' channel call raised no exception.
            MyBase.Channel.RadniNaloziServisiranja_Zakljuci(FirmaID, ZagID, Knjizeno)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNaloziServisiranja_Zakljuci(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRadniNaloziServisiranja_Zakljuci
            Return MyBase.Channel.BeginRadniNaloziServisiranja_Zakljuci(FirmaID, ZagID, Knjizeno, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns nothing, but must still be called after Begin to complete the call and to
        ''' surface a fault from the service.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndRadniNaloziServisiranja_Zakljuci(ByVal result As System.IAsyncResult) Implements LineWin.CloudRM5.ICloudRM5.EndRadniNaloziServisiranja_Zakljuci
            MyBase.Channel.EndRadniNaloziServisiranja_Zakljuci(result)
        End Sub
        
        Private Function OnBeginRadniNaloziServisiranja_Zakljuci(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Knjizeno As Integer = CType(inValues(2),Integer)
            Return Me.BeginRadniNaloziServisiranja_Zakljuci(FirmaID, ZagID, Knjizeno, callback, asyncState)
        End Function
        
        Private Function OnEndRadniNaloziServisiranja_Zakljuci(ByVal result As System.IAsyncResult) As Object()
            ' End is still called even though it yields nothing. Without it a fault sent by the
            ' service would never be raised, so it could not be caught and passed on to the
            ' completed event as its Error.
            Me.EndRadniNaloziServisiranja_Zakljuci(result)
            ' RadniNaloziServisiranja_Zakljuci returns no value, so there is no results array to
            ' hand on. The completed event for it only carries Error, Cancelled and UserState.
            Return Nothing
        End Function
        
        Private Sub OnRadniNaloziServisiranja_ZakljuciCompleted(ByVal state As Object)
            If (Not (Me.RadniNaloziServisiranja_ZakljuciCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there is no result to wrap.
                ' e.Results is left out on purpose, since OnEnd returns Nothing for this
                ' operation.
                RaiseEvent RadniNaloziServisiranja_ZakljuciCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub RadniNaloziServisiranja_ZakljuciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Integer)
            Me.RadniNaloziServisiranja_ZakljuciAsync(FirmaID, ZagID, Knjizeno, Nothing)
        End Sub
        
        Public Overloads Sub RadniNaloziServisiranja_ZakljuciAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Knjizeno As Integer, ByVal userState As Object)
            If (Me.onBeginRadniNaloziServisiranja_ZakljuciDelegate Is Nothing) Then
                Me.onBeginRadniNaloziServisiranja_ZakljuciDelegate = AddressOf Me.OnBeginRadniNaloziServisiranja_Zakljuci
            End If
            If (Me.onEndRadniNaloziServisiranja_ZakljuciDelegate Is Nothing) Then
                Me.onEndRadniNaloziServisiranja_ZakljuciDelegate = AddressOf Me.OnEndRadniNaloziServisiranja_Zakljuci
            End If
            If (Me.onRadniNaloziServisiranja_ZakljuciCompletedDelegate Is Nothing) Then
                Me.onRadniNaloziServisiranja_ZakljuciCompletedDelegate = AddressOf Me.OnRadniNaloziServisiranja_ZakljuciCompleted
            End If
            ' The array has three values. The completed event for this operation never reports
            ' results, only Error, Cancelled and UserState.
            MyBase.InvokeAsync(Me.onBeginRadniNaloziServisiranja_ZakljuciDelegate, New Object() {FirmaID, ZagID, Knjizeno}, Me.onEndRadniNaloziServisiranja_ZakljuciDelegate, Me.onRadniNaloziServisiranja_ZakljuciCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Tekst is sent as one string and the import runs on the service; the returned string is
        ''' its answer. ZagID, SkladID and the Short settings go along unchanged.
        ''' </summary>
        Public Function ImportKalkulacija_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRM5.ICloudRM5.ImportKalkulacija_Zalrario
            ' Tekst goes as a single string argument with no size check here, so the binding's
            ' message size limits apply to it.
            Return MyBase.Channel.ImportKalkulacija_Zalrario(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportKalkulacija_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginImportKalkulacija_Zalrario
            Return MyBase.Channel.BeginImportKalkulacija_Zalrario(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportKalkulacija_Zalrario(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndImportKalkulacija_Zalrario
            Return MyBase.Channel.EndImportKalkulacija_Zalrario(result)
        End Function
        
        Private Function OnBeginImportKalkulacija_Zalrario(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            ' Tekst at index 2 sits between the Integer ZagID and the four Shorts.
            Dim Tekst As String = CType(inValues(2),String)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            ' The four Short settings run from index 3 to 6 in the order SkladID, VS, myGNC, myGZ.
            ' Swapping two of them converts without error and only changes what the service
            ' receives.
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            Return Me.BeginImportKalkulacija_Zalrario(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        Private Function OnEndImportKalkulacija_Zalrario(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportKalkulacija_Zalrario(result)
            ' Results holds the returned string at index 0.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnImportKalkulacija_ZalrarioCompleted(ByVal state As Object)
            If (Not (Me.ImportKalkulacija_ZalrarioCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportKalkulacija_ZalrarioCompleted(Me, New ImportKalkulacija_ZalrarioCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ImportKalkulacija_ZalrarioAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.ImportKalkulacija_ZalrarioAsync(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, Nothing)
        End Sub
        
        Public Overloads Sub ImportKalkulacija_ZalrarioAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            If (Me.onBeginImportKalkulacija_ZalrarioDelegate Is Nothing) Then
                Me.onBeginImportKalkulacija_ZalrarioDelegate = AddressOf Me.OnBeginImportKalkulacija_Zalrario
            End If
            If (Me.onEndImportKalkulacija_ZalrarioDelegate Is Nothing) Then
                Me.onEndImportKalkulacija_ZalrarioDelegate = AddressOf Me.OnEndImportKalkulacija_Zalrario
            End If
            If (Me.onImportKalkulacija_ZalrarioCompletedDelegate Is Nothing) Then
                Me.onImportKalkulacija_ZalrarioCompletedDelegate = AddressOf Me.OnImportKalkulacija_ZalrarioCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginImportKalkulacija_ZalrarioDelegate, New Object() {FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ}, Me.onEndImportKalkulacija_ZalrarioDelegate, Me.onImportKalkulacija_ZalrarioCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same seven parameters and string return as the other calculation import and the invoice
        ''' import; only the service operation differs.
        ''' </summary>
        Public Function ImportKalkulacija_Yamamay(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRM5.ICloudRM5.ImportKalkulacija_Yamamay
            Return MyBase.Channel.ImportKalkulacija_Yamamay(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportKalkulacija_Yamamay(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginImportKalkulacija_Yamamay
            Return MyBase.Channel.BeginImportKalkulacija_Yamamay(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportKalkulacija_Yamamay(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndImportKalkulacija_Yamamay
            Return MyBase.Channel.EndImportKalkulacija_Yamamay(result)
        End Function
        
        Private Function OnBeginImportKalkulacija_Yamamay(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Tekst As String = CType(inValues(2),String)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            Return Me.BeginImportKalkulacija_Yamamay(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The results array has a single slot, as for every string-returning operation here.
        ''' </summary>
        Private Function OnEndImportKalkulacija_Yamamay(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportKalkulacija_Yamamay(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnImportKalkulacija_YamamayCompleted(ByVal state As Object)
            If (Not (Me.ImportKalkulacija_YamamayCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportKalkulacija_YamamayCompleted(Me, New ImportKalkulacija_YamamayCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ImportKalkulacija_YamamayAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.ImportKalkulacija_YamamayAsync(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, Nothing)
        End Sub
        
        Public Overloads Sub ImportKalkulacija_YamamayAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            If (Me.onBeginImportKalkulacija_YamamayDelegate Is Nothing) Then
                Me.onBeginImportKalkulacija_YamamayDelegate = AddressOf Me.OnBeginImportKalkulacija_Yamamay
            End If
            If (Me.onEndImportKalkulacija_YamamayDelegate Is Nothing) Then
                Me.onEndImportKalkulacija_YamamayDelegate = AddressOf Me.OnEndImportKalkulacija_Yamamay
            End If
            If (Me.onImportKalkulacija_YamamayCompletedDelegate Is Nothing) Then
                Me.onImportKalkulacija_YamamayCompletedDelegate = AddressOf Me.OnImportKalkulacija_YamamayCompleted
            End If
            ' The array holds the same seven values in the same order as the other seven-parameter
            ' imports.
            MyBase.InvokeAsync(Me.onBeginImportKalkulacija_YamamayDelegate, New Object() {FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ}, Me.onEndImportKalkulacija_YamamayDelegate, Me.onImportKalkulacija_YamamayCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Adds ProizvID, Datum and Valuta after the seven parameters shared with the other
        ''' imports.
        ''' </summary>
        Public Function ImportKalkulacija_TekDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal ProizvID As String, ByVal Datum As Date, ByVal Valuta As String) As String Implements LineWin.CloudRM5.ICloudRM5.ImportKalkulacija_TekDok
            Return MyBase.Channel.ImportKalkulacija_TekDok(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, ProizvID, Datum, Valuta)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportKalkulacija_TekDok(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal ProizvID As String, ByVal Datum As Date, ByVal Valuta As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginImportKalkulacija_TekDok
            Return MyBase.Channel.BeginImportKalkulacija_TekDok(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, ProizvID, Datum, Valuta, _
                    callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportKalkulacija_TekDok(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndImportKalkulacija_TekDok
            Return MyBase.Channel.EndImportKalkulacija_TekDok(result)
        End Function
        
        Private Function OnBeginImportKalkulacija_TekDok(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Tekst As String = CType(inValues(2),String)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            ' ProizvID, Datum and Valuta sit at indexes 7 to 9, after the shared block at 0 to 6.
            Dim ProizvID As String = CType(inValues(7),String)
            ' Datum at index 8 is the only Date among these values.
            Dim Datum As Date = CType(inValues(8),Date)
            Dim Valuta As String = CType(inValues(9),String)
            Return Me.BeginImportKalkulacija_TekDok(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, ProizvID, Datum, Valuta, _
                    callback, asyncState)
        End Function
        
        Private Function OnEndImportKalkulacija_TekDok(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportKalkulacija_TekDok(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnImportKalkulacija_TekDokCompleted(ByVal state As Object)
            If (Not (Me.ImportKalkulacija_TekDokCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportKalkulacija_TekDokCompleted(Me, New ImportKalkulacija_TekDokCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ImportKalkulacija_TekDokAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal ProizvID As String, ByVal Datum As Date, ByVal Valuta As String)
            Me.ImportKalkulacija_TekDokAsync(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, ProizvID, Datum, Valuta, Nothing)
        End Sub
        
        Public Overloads Sub ImportKalkulacija_TekDokAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal ProizvID As String, ByVal Datum As Date, ByVal Valuta As String, ByVal userState As Object)
            If (Me.onBeginImportKalkulacija_TekDokDelegate Is Nothing) Then
                Me.onBeginImportKalkulacija_TekDokDelegate = AddressOf Me.OnBeginImportKalkulacija_TekDok
            End If
            If (Me.onEndImportKalkulacija_TekDokDelegate Is Nothing) Then
                Me.onEndImportKalkulacija_TekDokDelegate = AddressOf Me.OnEndImportKalkulacija_TekDok
            End If
            If (Me.onImportKalkulacija_TekDokCompletedDelegate Is Nothing) Then
                Me.onImportKalkulacija_TekDokCompletedDelegate = AddressOf Me.OnImportKalkulacija_TekDokCompleted
            End If
            ' The array holds ten values: the shared seven, then ProizvID, Datum and Valuta.
            MyBase.InvokeAsync(Me.onBeginImportKalkulacija_TekDokDelegate, New Object() {FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, ProizvID, Datum, Valuta}, Me.onEndImportKalkulacija_TekDokDelegate, Me.onImportKalkulacija_TekDokCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Invoice import with the same seven parameters as the calculation imports. Tekst is sent
        ''' as one string.
        ''' </summary>
        Public Function ImportFaktura_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRM5.ICloudRM5.ImportFaktura_Zalrario
            Return MyBase.Channel.ImportFaktura_Zalrario(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginImportFaktura_Zalrario(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginImportFaktura_Zalrario
            Return MyBase.Channel.BeginImportFaktura_Zalrario(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndImportFaktura_Zalrario(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndImportFaktura_Zalrario
            Return MyBase.Channel.EndImportFaktura_Zalrario(result)
        End Function
        
        Private Function OnBeginImportFaktura_Zalrario(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim Tekst As String = CType(inValues(2),String)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Short = CType(inValues(4),Short)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            Return Me.BeginImportFaktura_Zalrario(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        Private Function OnEndImportFaktura_Zalrario(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndImportFaktura_Zalrario(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnImportFaktura_ZalrarioCompleted(ByVal state As Object)
            If (Not (Me.ImportFaktura_ZalrarioCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent ImportFaktura_ZalrarioCompleted(Me, New ImportFaktura_ZalrarioCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ImportFaktura_ZalrarioAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.ImportFaktura_ZalrarioAsync(FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ, Nothing)
        End Sub
        
        Public Overloads Sub ImportFaktura_ZalrarioAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Tekst As String, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            If (Me.onBeginImportFaktura_ZalrarioDelegate Is Nothing) Then
                Me.onBeginImportFaktura_ZalrarioDelegate = AddressOf Me.OnBeginImportFaktura_Zalrario
            End If
            If (Me.onEndImportFaktura_ZalrarioDelegate Is Nothing) Then
                Me.onEndImportFaktura_ZalrarioDelegate = AddressOf Me.OnEndImportFaktura_Zalrario
            End If
            If (Me.onImportFaktura_ZalrarioCompletedDelegate Is Nothing) Then
                Me.onImportFaktura_ZalrarioCompletedDelegate = AddressOf Me.OnImportFaktura_ZalrarioCompleted
            End If
            ' The invoice import has its own delegates and event, even though its array has the
            ' same seven-value shape as the calculation imports.
            MyBase.InvokeAsync(Me.onBeginImportFaktura_ZalrarioDelegate, New Object() {FirmaID, ZagID, Tekst, SkladID, VS, myGNC, myGZ}, Me.onEndImportFaktura_ZalrarioDelegate, Me.onImportFaktura_ZalrarioCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameters as FZO_Report, but a different service operation; both return a DataSet
        ''' plus sMessage.
        ''' </summary>
        Public Function ZZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.ZZO_Report
            Return MyBase.Channel.ZZO_Report(FirmaID, OdDat, DoDat, NizSkladista, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZZO_Report(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginZZO_Report
            Return MyBase.Channel.BeginZZO_Report(FirmaID, OdDat, DoDat, NizSkladista, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZZO_Report(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndZZO_Report
            Return MyBase.Channel.EndZZO_Report(sMessage, result)
        End Function
        
        Private Function OnBeginZZO_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim NizSkladista As String = CType(inValues(3),String)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginZZO_Report(FirmaID, OdDat, DoDat, NizSkladista, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message is at index 0 and the DataSet at index 1, matching FZO_Report, so one
        ''' handler body can serve both events.
        ''' </summary>
        Private Function OnEndZZO_Report(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndZZO_Report(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnZZO_ReportCompleted(ByVal state As Object)
            If (Not (Me.ZZO_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent ZZO_ReportCompleted(Me, New ZZO_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub ZZO_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal sMessage As String)
            Me.ZZO_ReportAsync(FirmaID, OdDat, DoDat, NizSkladista, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub ZZO_ReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal NizSkladista As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginZZO_ReportDelegate Is Nothing) Then
                Me.onBeginZZO_ReportDelegate = AddressOf Me.OnBeginZZO_Report
            End If
            If (Me.onEndZZO_ReportDelegate Is Nothing) Then
                Me.onEndZZO_ReportDelegate = AddressOf Me.OnEndZZO_Report
            End If
            If (Me.onZZO_ReportCompletedDelegate Is Nothing) Then
                Me.onZZO_ReportCompletedDelegate = AddressOf Me.OnZZO_ReportCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginZZO_ReportDelegate, New Object() {FirmaID, OdDat, DoDat, NizSkladista, sMessage}, Me.onEndZZO_ReportDelegate, Me.onZZO_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' SkladID is an Integer here, while the other operations use Short for warehouse ids. The
        ''' async array and OnBeginRokovi_DT follow this Integer type.
        ''' </summary>
        Public Function Rokovi_DT(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Datum As Date, ByVal ZagID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.Rokovi_DT
            ' SkladID is an Integer here. Callers holding a Short warehouse id can pass it without
            ' a cast, because Short widens to Integer under Option Strict.
            Return MyBase.Channel.Rokovi_DT(FirmaID, SkladID, Sifra, Datum, ZagID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRokovi_DT(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Datum As Date, ByVal ZagID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRokovi_DT
            Return MyBase.Channel.BeginRokovi_DT(FirmaID, SkladID, Sifra, Datum, ZagID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRokovi_DT(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndRokovi_DT
            Return MyBase.Channel.EndRokovi_DT(sMessage, result)
        End Function
        
        Private Function OnBeginRokovi_DT(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Read as Integer to match Rokovi_DTAsync. A Short boxed here would still convert
            ' through CType.
            Dim SkladID As Integer = CType(inValues(1),Integer)
            Dim Sifra As String = CType(inValues(2),String)
            Dim Datum As Date = CType(inValues(3),Date)
            Dim ZagID As Integer = CType(inValues(4),Integer)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginRokovi_DT(FirmaID, SkladID, Sifra, Datum, ZagID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndRokovi_DT(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndRokovi_DT(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' The event args wrap the two-element array from OnEndRokovi_DT, with the message first
        ''' and the DataSet second.
        ''' </summary>
        Private Sub OnRokovi_DTCompleted(ByVal state As Object)
            If (Not (Me.Rokovi_DTCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Rokovi_DTCompleted(Me, New Rokovi_DTCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Rokovi_DTAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Datum As Date, ByVal ZagID As Integer, ByVal sMessage As String)
            Me.Rokovi_DTAsync(FirmaID, SkladID, Sifra, Datum, ZagID, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Rokovi_DTAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Sifra As String, ByVal Datum As Date, ByVal ZagID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginRokovi_DTDelegate Is Nothing) Then
                Me.onBeginRokovi_DTDelegate = AddressOf Me.OnBeginRokovi_DT
            End If
            If (Me.onEndRokovi_DTDelegate Is Nothing) Then
                Me.onEndRokovi_DTDelegate = AddressOf Me.OnEndRokovi_DT
            End If
            If (Me.onRokovi_DTCompletedDelegate Is Nothing) Then
                Me.onRokovi_DTCompletedDelegate = AddressOf Me.OnRokovi_DTCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRokovi_DTDelegate, New Object() {FirmaID, SkladID, Sifra, Datum, ZagID, sMessage}, Me.onEndRokovi_DTDelegate, Me.onRokovi_DTCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' tip is a Short whose accepted values are defined by the service.
        ''' </summary>
        Public Function Rokovi_ZaSifru(ByVal FirmaID As String, ByVal Sifra As String, ByVal tip As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.Rokovi_ZaSifru
            Return MyBase.Channel.Rokovi_ZaSifru(FirmaID, Sifra, tip, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRokovi_ZaSifru(ByVal FirmaID As String, ByVal Sifra As String, ByVal tip As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginRokovi_ZaSifru
            Return MyBase.Channel.BeginRokovi_ZaSifru(FirmaID, Sifra, tip, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRokovi_ZaSifru(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndRokovi_ZaSifru
            Return MyBase.Channel.EndRokovi_ZaSifru(sMessage, result)
        End Function
        
        Private Function OnBeginRokovi_ZaSifru(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            ' tip at index 2 is the only Short, and sMessage follows at index 3.
            Dim tip As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginRokovi_ZaSifru(FirmaID, Sifra, tip, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndRokovi_ZaSifru(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndRokovi_ZaSifru(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnRokovi_ZaSifruCompleted(ByVal state As Object)
            If (Not (Me.Rokovi_ZaSifruCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Rokovi_ZaSifruCompleted(Me, New Rokovi_ZaSifruCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Rokovi_ZaSifruAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal tip As Short, ByVal sMessage As String)
            Me.Rokovi_ZaSifruAsync(FirmaID, Sifra, tip, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Rokovi_ZaSifruAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal tip As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginRokovi_ZaSifruDelegate Is Nothing) Then
                Me.onBeginRokovi_ZaSifruDelegate = AddressOf Me.OnBeginRokovi_ZaSifru
            End If
            If (Me.onEndRokovi_ZaSifruDelegate Is Nothing) Then
                Me.onEndRokovi_ZaSifruDelegate = AddressOf Me.OnEndRokovi_ZaSifru
            End If
            If (Me.onRokovi_ZaSifruCompletedDelegate Is Nothing) Then
                Me.onRokovi_ZaSifruCompletedDelegate = AddressOf Me.OnRokovi_ZaSifruCompleted
            End If
            ' The array holds four values. sMessage at index 3 is only the input value, and the
            ' reply's message comes back at index 0 of the results.
            MyBase.InvokeAsync(Me.onBeginRokovi_ZaSifruDelegate, New Object() {FirmaID, Sifra, tip, sMessage}, Me.onEndRokovi_ZaSifruDelegate, Me.onRokovi_ZaSifruCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' NizZagID is one string passed through unchanged, and one Datum is sent with it. The
        ''' answer is a string.
        ''' </summary>
        Public Function PromjeniDatumFakrPred(ByVal FirmaID As String, ByVal NizZagID As String, ByVal Datum As Date) As String Implements LineWin.CloudRM5.ICloudRM5.PromjeniDatumFakrPred
            ' Datum is sent as given, including its time part. Nothing truncates it to a plain
            ' date on this side.
            Return MyBase.Channel.PromjeniDatumFakrPred(FirmaID, NizZagID, Datum)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPromjeniDatumFakrPred(ByVal FirmaID As String, ByVal NizZagID As String, ByVal Datum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginPromjeniDatumFakrPred
            Return MyBase.Channel.BeginPromjeniDatumFakrPred(FirmaID, NizZagID, Datum, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPromjeniDatumFakrPred(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM5.ICloudRM5.EndPromjeniDatumFakrPred
            Return MyBase.Channel.EndPromjeniDatumFakrPred(result)
        End Function
        
        Private Function OnBeginPromjeniDatumFakrPred(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizZagID As String = CType(inValues(1),String)
            Dim Datum As Date = CType(inValues(2),Date)
            Return Me.BeginPromjeniDatumFakrPred(FirmaID, NizZagID, Datum, callback, asyncState)
        End Function
        
        Private Function OnEndPromjeniDatumFakrPred(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPromjeniDatumFakrPred(result)
            ' Results holds the returned string at index 0.
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPromjeniDatumFakrPredCompleted(ByVal state As Object)
            If (Not (Me.PromjeniDatumFakrPredCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent PromjeniDatumFakrPredCompleted(Me, New PromjeniDatumFakrPredCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub PromjeniDatumFakrPredAsync(ByVal FirmaID As String, ByVal NizZagID As String, ByVal Datum As Date)
            Me.PromjeniDatumFakrPredAsync(FirmaID, NizZagID, Datum, Nothing)
        End Sub
        
        Public Overloads Sub PromjeniDatumFakrPredAsync(ByVal FirmaID As String, ByVal NizZagID As String, ByVal Datum As Date, ByVal userState As Object)
            If (Me.onBeginPromjeniDatumFakrPredDelegate Is Nothing) Then
                Me.onBeginPromjeniDatumFakrPredDelegate = AddressOf Me.OnBeginPromjeniDatumFakrPred
            End If
            If (Me.onEndPromjeniDatumFakrPredDelegate Is Nothing) Then
                Me.onEndPromjeniDatumFakrPredDelegate = AddressOf Me.OnEndPromjeniDatumFakrPred
            End If
            If (Me.onPromjeniDatumFakrPredCompletedDelegate Is Nothing) Then
                Me.onPromjeniDatumFakrPredCompletedDelegate = AddressOf Me.OnPromjeniDatumFakrPredCompleted
            End If
            ' The array holds three values: the two strings at 0 and 1 and the Date at 2.
            MyBase.InvokeAsync(Me.onBeginPromjeniDatumFakrPredDelegate, New Object() {FirmaID, NizZagID, Datum}, Me.onEndPromjeniDatumFakrPredDelegate, Me.onPromjeniDatumFakrPredCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' isProizvod is a Short, not a Boolean. The date range goes from Od_Datuma to Do_Datuma in
        ''' that order.
        ''' </summary>
        Public Function Utrosak_Materijala_Proizvoda(ByVal FirmaID As String, ByVal Sifra As String, ByVal Od_Datuma As Date, ByVal Do_Datuma As Date, ByVal isProizvod As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.Utrosak_Materijala_Proizvoda
            ' In this blocking form sMessage is sent and then replaced by the reply's message, as
            ' in the other report calls.
            Return MyBase.Channel.Utrosak_Materijala_Proizvoda(FirmaID, Sifra, Od_Datuma, Do_Datuma, isProizvod, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUtrosak_Materijala_Proizvoda(ByVal FirmaID As String, ByVal Sifra As String, ByVal Od_Datuma As Date, ByVal Do_Datuma As Date, ByVal isProizvod As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginUtrosak_Materijala_Proizvoda
            Return MyBase.Channel.BeginUtrosak_Materijala_Proizvoda(FirmaID, Sifra, Od_Datuma, Do_Datuma, isProizvod, sMessage, callback, _
                    asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUtrosak_Materijala_Proizvoda(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndUtrosak_Materijala_Proizvoda
            Return MyBase.Channel.EndUtrosak_Materijala_Proizvoda(sMessage, result)
        End Function
        
        Private Function OnBeginUtrosak_Materijala_Proizvoda(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Od_Datuma As Date = CType(inValues(2),Date)
            Dim Do_Datuma As Date = CType(inValues(3),Date)
            ' isProizvod at index 4 is the Short between the two dates and sMessage.
            Dim isProizvod As Short = CType(inValues(4),Short)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginUtrosak_Materijala_Proizvoda(FirmaID, Sifra, Od_Datuma, Do_Datuma, isProizvod, sMessage, callback, _
                    asyncState)
        End Function
        
        Private Function OnEndUtrosak_Materijala_Proizvoda(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUtrosak_Materijala_Proizvoda(sMessage, result)
            ' Results order is sMessage at 0 and the DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnUtrosak_Materijala_ProizvodaCompleted(ByVal state As Object)
            If (Not (Me.Utrosak_Materijala_ProizvodaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Utrosak_Materijala_ProizvodaCompleted(Me, New Utrosak_Materijala_ProizvodaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Utrosak_Materijala_ProizvodaAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Od_Datuma As Date, ByVal Do_Datuma As Date, ByVal isProizvod As Short, ByVal sMessage As String)
            Me.Utrosak_Materijala_ProizvodaAsync(FirmaID, Sifra, Od_Datuma, Do_Datuma, isProizvod, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub Utrosak_Materijala_ProizvodaAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Od_Datuma As Date, ByVal Do_Datuma As Date, ByVal isProizvod As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUtrosak_Materijala_ProizvodaDelegate Is Nothing) Then
                Me.onBeginUtrosak_Materijala_ProizvodaDelegate = AddressOf Me.OnBeginUtrosak_Materijala_Proizvoda
            End If
            If (Me.onEndUtrosak_Materijala_ProizvodaDelegate Is Nothing) Then
                Me.onEndUtrosak_Materijala_ProizvodaDelegate = AddressOf Me.OnEndUtrosak_Materijala_Proizvoda
            End If
            If (Me.onUtrosak_Materijala_ProizvodaCompletedDelegate Is Nothing) Then
                Me.onUtrosak_Materijala_ProizvodaCompletedDelegate = AddressOf Me.OnUtrosak_Materijala_ProizvodaCompleted
            End If
            ' The array holds six values in the order OnBeginUtrosak_Materijala_Proizvoda reads
            ' them, with the two dates at indexes 2 and 3.
            MyBase.InvokeAsync(Me.onBeginUtrosak_Materijala_ProizvodaDelegate, New Object() {FirmaID, Sifra, Od_Datuma, Do_Datuma, isProizvod, sMessage}, Me.onEndUtrosak_Materijala_ProizvodaDelegate, Me.onUtrosak_Materijala_ProizvodaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The ByRef text here is named sOdgovor rather than sMessage, but it is used the same way:
        ''' sent in, then overwritten by the service's answer.
        ''' </summary>
        Public Function Report_TopArtikli(ByVal FirmaID As String, ByVal nizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.Report_TopArtikli
            Return MyBase.Channel.Report_TopArtikli(FirmaID, nizSkladista, OdDat, DoDat, Vrsta, VS, sOdgovor)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_TopArtikli(ByVal FirmaID As String, ByVal nizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByRef sOdgovor As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM5.ICloudRM5.BeginReport_TopArtikli
            Return MyBase.Channel.BeginReport_TopArtikli(FirmaID, nizSkladista, OdDat, DoDat, Vrsta, VS, sOdgovor, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_TopArtikli(ByRef sOdgovor As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM5.ICloudRM5.EndReport_TopArtikli
            Return MyBase.Channel.EndReport_TopArtikli(sOdgovor, result)
        End Function
        
        Private Function OnBeginReport_TopArtikli(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim nizSkladista As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim Vrsta As Short = CType(inValues(4),Short)
            Dim VS As Short = CType(inValues(5),Short)
            ' sOdgovor at index 6 is only the value sent with the request. The answer comes back
            ' through OnEndReport_TopArtikli.
            Dim sOdgovor As String = CType(inValues(6),String)
            Return Me.BeginReport_TopArtikli(FirmaID, nizSkladista, OdDat, DoDat, Vrsta, VS, sOdgovor, callback, asyncState)
        End Function
        
        Private Function OnEndReport_TopArtikli(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled by End through the ByRef parameter.
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)
            ' End fills sOdgovor before the DataSet is returned, so both results in the array come
            ' from the same reply.
            Dim retVal As System.Data.DataSet = Me.EndReport_TopArtikli(sOdgovor, result)
            ' Results order is sOdgovor at 0 and the DataSet at 1.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        Private Sub OnReport_TopArtikliCompleted(ByVal state As Object)
            If (Not (Me.Report_TopArtikliCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM5.ICloudRM5).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_TopArtikliCompleted(Me, New Report_TopArtikliCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Report_TopArtikliAsync(ByVal FirmaID As String, ByVal nizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByVal sOdgovor As String)
            Me.Report_TopArtikliAsync(FirmaID, nizSkladista, OdDat, DoDat, Vrsta, VS, sOdgovor, Nothing)
        End Sub
        
        ''' <summary>
        ''' This setup is the last of its kind in the class. It follows the same three checks and
        ''' InvokeAsync call as every other Async method.
        ''' </summary>
        Public Overloads Sub Report_TopArtikliAsync(ByVal FirmaID As String, ByVal nizSkladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal Vrsta As Short, ByVal VS As Short, ByVal sOdgovor As String, ByVal userState As Object)
            If (Me.onBeginReport_TopArtikliDelegate Is Nothing) Then
                Me.onBeginReport_TopArtikliDelegate = AddressOf Me.OnBeginReport_TopArtikli
            End If
            If (Me.onEndReport_TopArtikliDelegate Is Nothing) Then
                Me.onEndReport_TopArtikliDelegate = AddressOf Me.OnEndReport_TopArtikli
            End If
            If (Me.onReport_TopArtikliCompletedDelegate Is Nothing) Then
                Me.onReport_TopArtikliCompletedDelegate = AddressOf Me.OnReport_TopArtikliCompleted
            End If
            ' Seven values in the order OnBeginReport_TopArtikli reads them; Vrsta and VS are both
            ' Short, so a swap would go unnoticed.
            MyBase.InvokeAsync(Me.onBeginReport_TopArtikliDelegate, New Object() {FirmaID, nizSkladista, OdDat, DoDat, Vrsta, VS, sOdgovor}, Me.onEndReport_TopArtikliDelegate, Me.onReport_TopArtikliCompletedDelegate, userState)
        End Sub
    End Class
End Namespace
