' Wraps the ICloudCommon service contract in a WCF client so application code can reach each
' remote operation in three ways: a blocking call, a Begin/End pair, or an XxxAsync call that
' reports back through an XxxCompleted event. The blocking and Begin/End members hand their
' arguments straight to the channel that ClientBase builds from the endpoint chosen in the
' constructor. The XxxAsync members pack their arguments into an object array and pass three
' private delegates to ClientBase.InvokeAsync. InvokeAsync first calls an OnBeginXxx adapter that
' unpacks the array by position, then an OnEndXxx adapter that gathers out values and the return
' value into a results array. Finally it posts to OnXxxCompleted on the synchronization context
' that was current when the XxxAsync call started. Each operation has its own lazily built
' delegate trio and its own event; apart from the channel, operations share no state.
Imports System.ServiceModel

Namespace CloudCommon

    ''' <summary>
    ''' Implementing ICloudCommon as well as deriving from ClientBase lets an instance be used
    ''' wherever the contract interface is expected. DebuggerStepThrough makes the debugger step
    ''' over these thin forwarding members instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudCommonClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon)
        Implements LineWin.CloudCommon.ICloudCommon

        ''' <summary>
        ''' Each operation owns three such fields: a Begin adapter, an End adapter and a completion
        ''' callback. They start as Nothing and are filled the first time the matching XxxAsync
        ''' overload runs, then reused by later calls on this instance so that repeated async calls
        ''' do not allocate new delegates. Only CloudStatusAsync reads this trio.
        ''' </summary>
        Private onBeginCloudStatusDelegate As BeginOperationDelegate

        ''' <summary>
        ''' Points at OnEndCloudStatus once set; InvokeAsync calls it after the reply arrives to
        ''' turn the reply into the results array.
        ''' </summary>
        Private onEndCloudStatusDelegate As EndOperationDelegate

        ''' <summary>
        ''' Typed as SendOrPostCallback because InvokeAsync posts the completion to the captured
        ''' synchronization context, which accepts only a single-Object-argument callback; that
        ''' argument is the InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private onCloudStatusCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginToDo_ListDelegate As BeginOperationDelegate

        Private onEndToDo_ListDelegate As EndOperationDelegate

        Private onToDo_ListCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginToDo_SnimiDelegate As BeginOperationDelegate

        Private onEndToDo_SnimiDelegate As EndOperationDelegate

        Private onToDo_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginToDo_LoadDelegate As BeginOperationDelegate

        Private onEndToDo_LoadDelegate As EndOperationDelegate

        Private onToDo_LoadCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginTestDelegate As BeginOperationDelegate

        Private onEndTestDelegate As EndOperationDelegate

        Private onTestCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Trio for GetSQLDateAsync, the first operation whose End adapter returns an out value
        ''' ahead of the return value.
        ''' </summary>
        Private onBeginGetSQLDateDelegate As BeginOperationDelegate

        Private onEndGetSQLDateDelegate As EndOperationDelegate

        Private onGetSQLDateCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginPingDelegate As BeginOperationDelegate

        Private onEndPingDelegate As EndOperationDelegate

        Private onPingCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Trio for Statistika_SnimiAsync, whose argument array is the longest of any operation
        ''' here, with six entries.
        ''' </summary>
        Private onBeginStatistika_SnimiDelegate As BeginOperationDelegate

        Private onEndStatistika_SnimiDelegate As EndOperationDelegate

        Private onStatistika_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Trio for Statistika_LoadAsync; the End adapter reports the Radio out value as well as
        ''' the byte array.
        ''' </summary>
        Private onBeginStatistika_LoadDelegate As BeginOperationDelegate

        Private onEndStatistika_LoadDelegate As EndOperationDelegate

        Private onStatistika_LoadCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginStatistika_ComboDelegate As BeginOperationDelegate

        Private onEndStatistika_ComboDelegate As EndOperationDelegate

        Private onStatistika_ComboCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginStatistika_BrisiDefinicijuDelegate As BeginOperationDelegate

        Private onEndStatistika_BrisiDefinicijuDelegate As EndOperationDelegate

        Private onStatistika_BrisiDefinicijuCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Trio for PrijavaGreskeAsync; its End adapter returns Nothing, since the operation
        ''' produces no values.
        ''' </summary>
        Private onBeginPrijavaGreskeDelegate As BeginOperationDelegate

        Private onEndPrijavaGreskeDelegate As EndOperationDelegate

        Private onPrijavaGreskeCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExport_ProcedureDelegate As BeginOperationDelegate

        Private onEndSQLExport_ProcedureDelegate As EndOperationDelegate

        Private onSQLExport_ProcedureCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExport_ProceduraDelegate As BeginOperationDelegate

        Private onEndSQLExport_ProceduraDelegate As EndOperationDelegate

        Private onSQLExport_ProceduraCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExportPivot_ProcedureDelegate As BeginOperationDelegate

        Private onEndSQLExportPivot_ProcedureDelegate As EndOperationDelegate

        Private onSQLExportPivot_ProcedureCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExportTree_ProcedureDelegate As BeginOperationDelegate

        Private onEndSQLExportTree_ProcedureDelegate As EndOperationDelegate

        Private onSQLExportTree_ProcedureCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Trio for SQLExportTree_Procedura_ByteAsync, whose End adapter returns three results: two
        ''' out values and the byte array.
        ''' </summary>
        Private onBeginSQLExportTree_Procedura_ByteDelegate As BeginOperationDelegate

        Private onEndSQLExportTree_Procedura_ByteDelegate As EndOperationDelegate

        Private onSQLExportTree_Procedura_ByteCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExportEDI_ProcedureDelegate As BeginOperationDelegate

        Private onEndSQLExportEDI_ProcedureDelegate As EndOperationDelegate

        Private onSQLExportEDI_ProcedureCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExportEDI_ProceduraDelegate As BeginOperationDelegate

        Private onEndSQLExportEDI_ProceduraDelegate As EndOperationDelegate

        Private onSQLExportEDI_ProceduraCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Trios from here on serve the StatistikaUD and later operations and follow the same
        ''' lazy-creation rule as the ones above.
        ''' </summary>
        Private onBeginStatistikaUD_SnimiDelegate As BeginOperationDelegate

        Private onEndStatistikaUD_SnimiDelegate As EndOperationDelegate

        Private onStatistikaUD_SnimiCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginStatistikaUD_LoadDelegate As BeginOperationDelegate

        Private onEndStatistikaUD_LoadDelegate As EndOperationDelegate

        Private onStatistikaUD_LoadCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginStatistikaUD_BrisiDefinicijuDelegate As BeginOperationDelegate

        Private onEndStatistikaUD_BrisiDefinicijuDelegate As EndOperationDelegate

        Private onStatistikaUD_BrisiDefinicijuCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginStatistikaUD_ComboDelegate As BeginOperationDelegate

        Private onEndStatistikaUD_ComboDelegate As EndOperationDelegate

        Private onStatistikaUD_ComboCompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExportPivot_Procedura_T1Delegate As BeginOperationDelegate

        Private onEndSQLExportPivot_Procedura_T1Delegate As EndOperationDelegate

        Private onSQLExportPivot_Procedura_T1CompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginSQLExportPivot_Procedura_T2Delegate As BeginOperationDelegate

        Private onEndSQLExportPivot_Procedura_T2Delegate As EndOperationDelegate

        Private onSQLExportPivot_Procedura_T2CompletedDelegate As System.Threading.SendOrPostCallback

        Private onBeginProvjeraPrijenosnicaDelegate As BeginOperationDelegate

        Private onEndProvjeraPrijenosnicaDelegate As EndOperationDelegate

        Private onProvjeraPrijenosnicaCompletedDelegate As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Each event is raised once per completed XxxAsync call, on the synchronization context
        ''' captured when that call began; from a Windows Forms or WPF UI thread, that is the UI
        ''' thread. With no subscriber the completion is dropped, although the remote call still
        ''' ran.
        ''' </summary>
        Public Event CloudStatusCompleted As System.EventHandler(Of CloudStatusCompletedEventArgs)

        Public Event ToDo_ListCompleted As System.EventHandler(Of ToDo_ListCompletedEventArgs)

        Public Event ToDo_SnimiCompleted As System.EventHandler(Of ToDo_SnimiCompletedEventArgs)

        Public Event ToDo_LoadCompleted As System.EventHandler(Of ToDo_LoadCompletedEventArgs)

        Public Event TestCompleted As System.EventHandler(Of TestCompletedEventArgs)

        Public Event GetSQLDateCompleted As System.EventHandler(Of GetSQLDateCompletedEventArgs)

        Public Event PingCompleted As System.EventHandler(Of PingCompletedEventArgs)

        Public Event Statistika_SnimiCompleted As System.EventHandler(Of Statistika_SnimiCompletedEventArgs)

        Public Event Statistika_LoadCompleted As System.EventHandler(Of Statistika_LoadCompletedEventArgs)

        Public Event Statistika_ComboCompleted As System.EventHandler(Of Statistika_ComboCompletedEventArgs)

        Public Event Statistika_BrisiDefinicijuCompleted As System.EventHandler(Of Statistika_BrisiDefinicijuCompletedEventArgs)

        ''' <summary>
        ''' Uses the plain AsyncCompletedEventArgs because PrijavaGreske returns nothing, so there
        ''' is no Result to carry.
        ''' </summary>
        Public Event PrijavaGreskeCompleted As System.EventHandler(Of System.ComponentModel.AsyncCompletedEventArgs)

        Public Event SQLExport_ProcedureCompleted As System.EventHandler(Of SQLExport_ProcedureCompletedEventArgs)

        Public Event SQLExport_ProceduraCompleted As System.EventHandler(Of SQLExport_ProceduraCompletedEventArgs)

        Public Event SQLExportPivot_ProcedureCompleted As System.EventHandler(Of SQLExportPivot_ProcedureCompletedEventArgs)

        Public Event SQLExportTree_ProcedureCompleted As System.EventHandler(Of SQLExportTree_ProcedureCompletedEventArgs)

        ''' <summary>
        ''' The typed args for this event are built from a three-element results array, the largest
        ''' produced by any operation here.
        ''' </summary>
        Public Event SQLExportTree_Procedura_ByteCompleted As System.EventHandler(Of SQLExportTree_Procedura_ByteCompletedEventArgs)

        Public Event SQLExportEDI_ProcedureCompleted As System.EventHandler(Of SQLExportEDI_ProcedureCompletedEventArgs)

        Public Event SQLExportEDI_ProceduraCompleted As System.EventHandler(Of SQLExportEDI_ProceduraCompletedEventArgs)

        Public Event StatistikaUD_SnimiCompleted As System.EventHandler(Of StatistikaUD_SnimiCompletedEventArgs)

        Public Event StatistikaUD_LoadCompleted As System.EventHandler(Of StatistikaUD_LoadCompletedEventArgs)

        Public Event StatistikaUD_BrisiDefinicijuCompleted As System.EventHandler(Of StatistikaUD_BrisiDefinicijuCompletedEventArgs)

        Public Event StatistikaUD_ComboCompleted As System.EventHandler(Of StatistikaUD_ComboCompletedEventArgs)

        Public Event SQLExportPivot_Procedura_T1Completed As System.EventHandler(Of SQLExportPivot_Procedura_T1CompletedEventArgs)

        Public Event SQLExportPivot_Procedura_T2Completed As System.EventHandler(Of SQLExportPivot_Procedura_T2CompletedEventArgs)

        Public Event ProvjeraPrijenosnicaCompleted As System.EventHandler(Of ProvjeraPrijenosnicaCompletedEventArgs)

        ''' <summary>
        ''' Reads the client endpoint for the ICloudCommon contract from application configuration;
        ''' the endpoint name is not specified, so the configuration must contain exactly one
        ''' endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named client endpoint from configuration, so it works when several endpoints
        ''' for this contract are configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding and behaviours from the named configuration entry but sends to the given
        ''' address string instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string-address overload, but an EndpointAddress object can also carry
        ''' identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration file: the binding and the address come entirely from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Blocks the calling thread until the service replies. The first call through Channel also
        ''' opens the channel. Communication, timeout and fault exceptions reach the caller
        ''' unchanged, and once the channel has faulted this instance cannot be reused and must be
        ''' replaced.
        ''' </summary>
        Public Function CloudStatus() As String Implements LineWin.CloudCommon.ICloudCommon.CloudStatus
            Return MyBase.Channel.CloudStatus
        End Function

        ''' <summary>
        ''' Starts the call and returns at once; the returned IAsyncResult, usually taken inside
        ''' callback, must later go to EndCloudStatus to get the string or the exception.
        ''' EditorBrowsable Advanced hides it from the default IntelliSense list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginCloudStatus(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginCloudStatus
            Return MyBase.Channel.BeginCloudStatus(callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult that BeginCloudStatus returned on this same client; a
        ''' failed remote call throws here, not in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndCloudStatus(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudCommon.ICloudCommon.EndCloudStatus
            Return MyBase.Channel.EndCloudStatus(result)
        End Function

        ''' <summary>
        ''' Gives BeginCloudStatus the BeginOperationDelegate shape that InvokeAsync needs. inValues
        ''' is ignored because CloudStatusAsync passes Nothing for it, the operation having no
        ''' arguments.
        ''' </summary>
        Private Function OnBeginCloudStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginCloudStatus(callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the reply in a one-element array. InvokeAsync hands that array on as e.Results,
        ''' and the typed event args are built from it, so element 0 is the service's string.
        ''' </summary>
        Private Function OnEndCloudStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndCloudStatus(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Runs on the context captured by CloudStatusAsync. Testing the hidden
        ''' CloudStatusCompletedEvent backing field skips the cast and the args allocation when
        ''' nobody is subscribed. state is the InvokeAsyncCompletedEventArgs that InvokeAsync posts.
        ''' </summary>
        Private Sub OnCloudStatusCompleted(ByVal state As Object)
            If (Not (Me.CloudStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                ' When the call failed, e.Error holds the exception and e.Results is Nothing, so
                ' handlers should look at Error before reading the result.
                RaiseEvent CloudStatusCompleted(Me, New CloudStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as the user token, so handlers cannot tell overlapping CloudStatus calls
        ''' apart through UserState.
        ''' </summary>
        Public Overloads Sub CloudStatusAsync()
            Me.CloudStatusAsync(Nothing)
        End Sub

        ''' <summary>
        ''' Makes sure the three delegates exist, then hands them to InvokeAsync and returns without
        ''' waiting. The argument array is Nothing because there is nothing to send. userState comes
        ''' back untouched as UserState on the completed event, which lets a handler match a reply
        ''' to its request.
        ''' </summary>
        Public Overloads Sub CloudStatusAsync(ByVal userState As Object)
            If (Me.onBeginCloudStatusDelegate Is Nothing) Then
                Me.onBeginCloudStatusDelegate = AddressOf Me.OnBeginCloudStatus
            End If
            If (Me.onEndCloudStatusDelegate Is Nothing) Then
                Me.onEndCloudStatusDelegate = AddressOf Me.OnEndCloudStatus
            End If
            If (Me.onCloudStatusCompletedDelegate Is Nothing) Then
                Me.onCloudStatusCompletedDelegate = AddressOf Me.OnCloudStatusCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginCloudStatusDelegate, Nothing, Me.onEndCloudStatusDelegate, Me.onCloudStatusCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and ZaKoga as the two request values and returns the DataSet that the
        ''' service replies with, deserialized on the client; it blocks like every synchronous
        ''' member here.
        ''' </summary>
        Public Function ToDo_List(ByVal FirmaID As String, ByVal ZaKoga As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.ToDo_List
            Return MyBase.Channel.ToDo_List(FirmaID, ZaKoga)
        End Function

        ''' <summary>
        ''' The service arguments come first and callback with asyncState last, matching the
        ''' asynchronous pattern of the contract; the DataSet is only available from EndToDo_List.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginToDo_List(ByVal FirmaID As String, ByVal ZaKoga As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginToDo_List
            Return MyBase.Channel.BeginToDo_List(FirmaID, ZaKoga, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the DataSet for the call started by BeginToDo_List, or throws what the remote
        ''' call raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndToDo_List(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndToDo_List
            Return MyBase.Channel.EndToDo_List(result)
        End Function

        Private Function OnBeginToDo_List(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaKoga As String = CType(inValues(1),String)
            Return Me.BeginToDo_List(FirmaID, ZaKoga, callback, asyncState)
        End Function

        Private Function OnEndToDo_List(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndToDo_List(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnToDo_ListCompleted(ByVal state As Object)
            If (Not (Me.ToDo_ListCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent ToDo_ListCompleted(Me, New ToDo_ListCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Convenience overload that passes Nothing as the user token.
        ''' </summary>
        Public Overloads Sub ToDo_ListAsync(ByVal FirmaID As String, ByVal ZaKoga As String)
            Me.ToDo_ListAsync(FirmaID, ZaKoga, Nothing)
        End Sub

        Public Overloads Sub ToDo_ListAsync(ByVal FirmaID As String, ByVal ZaKoga As String, ByVal userState As Object)
            If (Me.onBeginToDo_ListDelegate Is Nothing) Then
                Me.onBeginToDo_ListDelegate = AddressOf Me.OnBeginToDo_List
            End If
            If (Me.onEndToDo_ListDelegate Is Nothing) Then
                Me.onEndToDo_ListDelegate = AddressOf Me.OnEndToDo_List
            End If
            If (Me.onToDo_ListCompletedDelegate Is Nothing) Then
                Me.onToDo_ListCompletedDelegate = AddressOf Me.OnToDo_ListCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginToDo_ListDelegate, New Object() {FirmaID, ZaKoga}, Me.onEndToDo_ListDelegate, Me.onToDo_ListCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' DSS is serialized and sent whole with the request; iNacin goes as a Short. The Boolean
        ''' comes from the service and is returned unchanged.
        ''' </summary>
        Public Function ToDo_Snimi(ByVal FirmaID As String, ByVal DSS As System.Data.DataSet, ByVal iNacin As Short) As Boolean Implements LineWin.CloudCommon.ICloudCommon.ToDo_Snimi
            Return MyBase.Channel.ToDo_Snimi(FirmaID, DSS, iNacin)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginToDo_Snimi(ByVal FirmaID As String, ByVal DSS As System.Data.DataSet, ByVal iNacin As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginToDo_Snimi
            Return MyBase.Channel.BeginToDo_Snimi(FirmaID, DSS, iNacin, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the Boolean for the matching BeginToDo_Snimi call, or throws the failure of the
        ''' remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndToDo_Snimi(ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudCommon.ICloudCommon.EndToDo_Snimi
            Return MyBase.Channel.EndToDo_Snimi(result)
        End Function

        Private Function OnBeginToDo_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DSS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim iNacin As Short = CType(inValues(2),Short)
            Return Me.BeginToDo_Snimi(FirmaID, DSS, iNacin, callback, asyncState)
        End Function

        ''' <summary>
        ''' Boxes the Boolean into a one-element array so it fits the Object() shape that
        ''' EndOperationDelegate requires.
        ''' </summary>
        Private Function OnEndToDo_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Boolean = Me.EndToDo_Snimi(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnToDo_SnimiCompleted(ByVal state As Object)
            If (Not (Me.ToDo_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent ToDo_SnimiCompleted(Me, New ToDo_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Calls the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ToDo_SnimiAsync(ByVal FirmaID As String, ByVal DSS As System.Data.DataSet, ByVal iNacin As Short)
            Me.ToDo_SnimiAsync(FirmaID, DSS, iNacin, Nothing)
        End Sub

        Public Overloads Sub ToDo_SnimiAsync(ByVal FirmaID As String, ByVal DSS As System.Data.DataSet, ByVal iNacin As Short, ByVal userState As Object)
            If (Me.onBeginToDo_SnimiDelegate Is Nothing) Then
                Me.onBeginToDo_SnimiDelegate = AddressOf Me.OnBeginToDo_Snimi
            End If
            If (Me.onEndToDo_SnimiDelegate Is Nothing) Then
                Me.onEndToDo_SnimiDelegate = AddressOf Me.OnEndToDo_Snimi
            End If
            If (Me.onToDo_SnimiCompletedDelegate Is Nothing) Then
                Me.onToDo_SnimiCompletedDelegate = AddressOf Me.OnToDo_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginToDo_SnimiDelegate, New Object() {FirmaID, DSS, iNacin}, Me.onEndToDo_SnimiDelegate, Me.onToDo_SnimiCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Fetches a DataSet by FIrmaID and integer ID and blocks until it arrives.
        ''' </summary>
        Public Function ToDo_Load(ByVal FIrmaID As String, ByVal ID As Integer) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.ToDo_Load
            Return MyBase.Channel.ToDo_Load(FIrmaID, ID)
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginToDo_Load(ByVal FIrmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginToDo_Load
            Return MyBase.Channel.BeginToDo_Load(FIrmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the DataSet for the call started by BeginToDo_Load.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndToDo_Load(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndToDo_Load
            Return MyBase.Channel.EndToDo_Load(result)
        End Function

        Private Function OnBeginToDo_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FIrmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginToDo_Load(FIrmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' One-element results array holding the loaded DataSet.
        ''' </summary>
        Private Function OnEndToDo_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndToDo_Load(result)
            Return New Object() {retVal}
        End Function

        Private Sub OnToDo_LoadCompleted(ByVal state As Object)
            If (Not (Me.ToDo_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent ToDo_LoadCompleted(Me, New ToDo_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub ToDo_LoadAsync(ByVal FIrmaID As String, ByVal ID As Integer)
            Me.ToDo_LoadAsync(FIrmaID, ID, Nothing)
        End Sub

        ''' <summary>
        ''' The argument array is {FIrmaID, ID}; OnBeginToDo_Load reads the same two positions.
        ''' </summary>
        Public Overloads Sub ToDo_LoadAsync(ByVal FIrmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginToDo_LoadDelegate Is Nothing) Then
                Me.onBeginToDo_LoadDelegate = AddressOf Me.OnBeginToDo_Load
            End If
            If (Me.onEndToDo_LoadDelegate Is Nothing) Then
                Me.onEndToDo_LoadDelegate = AddressOf Me.OnEndToDo_Load
            End If
            If (Me.onToDo_LoadCompletedDelegate Is Nothing) Then
                Me.onToDo_LoadCompletedDelegate = AddressOf Me.OnToDo_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginToDo_LoadDelegate, New Object() {FIrmaID, ID}, Me.onEndToDo_LoadDelegate, Me.onToDo_LoadCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and returns the service's string reply; it blocks.
        ''' </summary>
        Public Function Test(ByVal FirmaID As String) As String Implements LineWin.CloudCommon.ICloudCommon.Test
            Return MyBase.Channel.Test(FirmaID)
        End Function

        ''' <summary>
        ''' Begin half of Test; EndTest delivers the string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginTest(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginTest
            Return MyBase.Channel.BeginTest(FirmaID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes Test and returns its string.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndTest(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudCommon.ICloudCommon.EndTest
            Return MyBase.Channel.EndTest(result)
        End Function

        ''' <summary>
        ''' One argument only: FirmaID at index 0.
        ''' </summary>
        Private Function OnBeginTest(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginTest(FirmaID, callback, asyncState)
        End Function

        ''' <summary>
        ''' The reply string becomes element 0 of e.Results.
        ''' </summary>
        Private Function OnEndTest(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndTest(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises TestCompleted if anyone listens.
        ''' </summary>
        Private Sub OnTestCompleted(ByVal state As Object)
            If (Not (Me.TestCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent TestCompleted(Me, New TestCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub TestAsync(ByVal FirmaID As String)
            Me.TestAsync(FirmaID, Nothing)
        End Sub

        ''' <summary>
        ''' Builds a one-element argument array {FirmaID} for InvokeAsync.
        ''' </summary>
        Public Overloads Sub TestAsync(ByVal FirmaID As String, ByVal userState As Object)
            If (Me.onBeginTestDelegate Is Nothing) Then
                Me.onBeginTestDelegate = AddressOf Me.OnBeginTest
            End If
            If (Me.onEndTestDelegate Is Nothing) Then
                Me.onEndTestDelegate = AddressOf Me.OnEndTest
            End If
            If (Me.onTestCompletedDelegate Is Nothing) Then
                Me.onTestCompletedDelegate = AddressOf Me.OnTestCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginTestDelegate, New Object() {FirmaID}, Me.onEndTestDelegate, Me.onTestCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' sMessage travels both ways: its current value is sent, and the variable is overwritten
        ''' with the value the service returns alongside the Date.
        ''' </summary>
        Public Function GetSQLDate(ByRef sMessage As String) As Date Implements LineWin.CloudCommon.ICloudCommon.GetSQLDate
            Return MyBase.Channel.GetSQLDate(sMessage)
        End Function

        ''' <summary>
        ''' sMessage is sent as input here; the value the service returns for it reaches the caller
        ''' only through EndGetSQLDate, not through this argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGetSQLDate(ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginGetSQLDate
            Return MyBase.Channel.BeginGetSQLDate(sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Fills the caller's sMessage with the returned value and returns the Date; both come from
        ''' the same reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGetSQLDate(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Date Implements LineWin.CloudCommon.ICloudCommon.EndGetSQLDate
            Return MyBase.Channel.EndGetSQLDate(sMessage, result)
        End Function

        ''' <summary>
        ''' Copies the outgoing message out of index 0. The local variable is passed ByRef but
        ''' nothing reads it afterwards, so only its outgoing value matters.
        ''' </summary>
        Private Function OnBeginGetSQLDate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim sMessage As String = CType(inValues(0),String)
            Return Me.BeginGetSQLDate(sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Starts sMessage at the String default (Nothing) through
        ''' GetDefaultValueForInitialization, lets EndGetSQLDate fill it, and returns {sMessage,
        ''' retVal}, with the out value first and the Date second. A reply carrying message m and
        ''' date d gives e.Results = {m, d}.
        ''' </summary>
        Private Function OnEndGetSQLDate(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Date = Me.EndGetSQLDate(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' GetSQLDateCompletedEventArgs receives the two-element array, so its order must stay as
        ''' OnEndGetSQLDate builds it.
        ''' </summary>
        Private Sub OnGetSQLDateCompleted(ByVal state As Object)
            If (Not (Me.GetSQLDateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent GetSQLDateCompleted(Me, New GetSQLDateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub GetSQLDateAsync(ByVal sMessage As String)
            Me.GetSQLDateAsync(sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' sMessage is ByVal here, so the caller's variable never changes; the service's returned
        ''' message reaches only the completed event.
        ''' </summary>
        Public Overloads Sub GetSQLDateAsync(ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGetSQLDateDelegate Is Nothing) Then
                Me.onBeginGetSQLDateDelegate = AddressOf Me.OnBeginGetSQLDate
            End If
            If (Me.onEndGetSQLDateDelegate Is Nothing) Then
                Me.onEndGetSQLDateDelegate = AddressOf Me.OnEndGetSQLDate
            End If
            If (Me.onGetSQLDateCompletedDelegate Is Nothing) Then
                Me.onGetSQLDateCompletedDelegate = AddressOf Me.OnGetSQLDateCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGetSQLDateDelegate, New Object() {sMessage}, Me.onEndGetSQLDateDelegate, Me.onGetSQLDateCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' No arguments; returns the service's string and blocks until it arrives.
        ''' </summary>
        Public Function Ping() As String Implements LineWin.CloudCommon.ICloudCommon.Ping
            Return MyBase.Channel.Ping
        End Function

        ''' <summary>
        ''' Begin half of Ping.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPing(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginPing
            Return MyBase.Channel.BeginPing(callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the Ping reply, or throws if the call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPing(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudCommon.ICloudCommon.EndPing
            Return MyBase.Channel.EndPing(result)
        End Function

        ''' <summary>
        ''' inValues is ignored; PingAsync passes Nothing because Ping has no parameters.
        ''' </summary>
        Private Function OnBeginPing(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginPing(callback, asyncState)
        End Function

        ''' <summary>
        ''' Single-element results: the Ping string.
        ''' </summary>
        Private Function OnEndPing(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPing(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises PingCompleted on the captured context.
        ''' </summary>
        Private Sub OnPingCompleted(ByVal state As Object)
            If (Not (Me.PingCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent PingCompleted(Me, New PingCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PingAsync()
            Me.PingAsync(Nothing)
        End Sub

        ''' <summary>
        ''' Like CloudStatusAsync, sends no argument array and only wires up the delegate trio.
        ''' </summary>
        Public Overloads Sub PingAsync(ByVal userState As Object)
            If (Me.onBeginPingDelegate Is Nothing) Then
                Me.onBeginPingDelegate = AddressOf Me.OnBeginPing
            End If
            If (Me.onEndPingDelegate Is Nothing) Then
                Me.onEndPingDelegate = AddressOf Me.OnEndPing
            End If
            If (Me.onPingCompletedDelegate Is Nothing) Then
                Me.onPingCompletedDelegate = AddressOf Me.OnPingCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPingDelegate, Nothing, Me.onEndPingDelegate, Me.onPingCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends six values, including the Data byte array in full, and returns the Integer that
        ''' the service replies with.
        ''' </summary>
        Public Function Statistika_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Radio As Short, ByVal Modul As Short, ByVal Data() As Byte) As Integer Implements LineWin.CloudCommon.ICloudCommon.Statistika_Snimi
            Return MyBase.Channel.Statistika_Snimi(FirmaID, ID_0AsNew, Naziv, Radio, Modul, Data)
        End Function

        ''' <summary>
        ''' Begin half of Statistika_Snimi; the six service arguments precede callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Radio As Short, ByVal Modul As Short, ByVal Data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistika_Snimi
            Return MyBase.Channel.BeginStatistika_Snimi(FirmaID, ID_0AsNew, Naziv, Radio, Modul, Data, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the Integer for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudCommon.ICloudCommon.EndStatistika_Snimi
            Return MyBase.Channel.EndStatistika_Snimi(result)
        End Function

        ''' <summary>
        ''' Unpacks six positions: 0 FirmaID, 1 ID_0AsNew, 2 Naziv, 3 Radio, 4 Modul, 5 Data. Radio
        ''' and Modul are both Short, so swapping them in the array would go unnoticed by the
        ''' compiler and by these casts.
        ''' </summary>
        Private Function OnBeginStatistika_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID_0AsNew As Integer = CType(inValues(1),Integer)
            Dim Naziv As String = CType(inValues(2),String)
            Dim Radio As Short = CType(inValues(3),Short)
            Dim Modul As Short = CType(inValues(4),Short)
            Dim Data() As Byte = CType(inValues(5),Byte())
            Return Me.BeginStatistika_Snimi(FirmaID, ID_0AsNew, Naziv, Radio, Modul, Data, callback, asyncState)
        End Function

        ''' <summary>
        ''' Boxes the Integer reply into a one-element results array.
        ''' </summary>
        Private Function OnEndStatistika_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndStatistika_Snimi(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises Statistika_SnimiCompleted with the Integer, or with the error.
        ''' </summary>
        Private Sub OnStatistika_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Statistika_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_SnimiCompleted(Me, New Statistika_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub Statistika_SnimiAsync(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Radio As Short, ByVal Modul As Short, ByVal Data() As Byte)
            Me.Statistika_SnimiAsync(FirmaID, ID_0AsNew, Naziv, Radio, Modul, Data, Nothing)
        End Sub

        ''' <summary>
        ''' For Statistika_SnimiAsync("F1", 0, "N", 1S, 2S, bytes), the array is {"F1", 0, "N", 1S,
        ''' 2S, bytes}, which is exactly the positional order OnBeginStatistika_Snimi expects.
        ''' </summary>
        Public Overloads Sub Statistika_SnimiAsync(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Radio As Short, ByVal Modul As Short, ByVal Data() As Byte, ByVal userState As Object)
            If (Me.onBeginStatistika_SnimiDelegate Is Nothing) Then
                Me.onBeginStatistika_SnimiDelegate = AddressOf Me.OnBeginStatistika_Snimi
            End If
            If (Me.onEndStatistika_SnimiDelegate Is Nothing) Then
                Me.onEndStatistika_SnimiDelegate = AddressOf Me.OnEndStatistika_Snimi
            End If
            If (Me.onStatistika_SnimiCompletedDelegate Is Nothing) Then
                Me.onStatistika_SnimiCompletedDelegate = AddressOf Me.OnStatistika_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistika_SnimiDelegate, New Object() {FirmaID, ID_0AsNew, Naziv, Radio, Modul, Data}, Me.onEndStatistika_SnimiDelegate, Me.onStatistika_SnimiCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Radio is sent with the request and then overwritten with the Short the service returns
        ''' alongside the byte array.
        ''' </summary>
        Public Function Statistika_Load(ByVal FirmaID As String, ByVal ID As Integer, ByRef Radio As Short) As Byte() Implements LineWin.CloudCommon.ICloudCommon.Statistika_Load
            Return MyBase.Channel.Statistika_Load(FirmaID, ID, Radio)
        End Function

        ''' <summary>
        ''' Radio is sent here as input; its returned value comes back only through
        ''' EndStatistika_Load.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_Load(ByVal FirmaID As String, ByVal ID As Integer, ByRef Radio As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistika_Load
            Return MyBase.Channel.BeginStatistika_Load(FirmaID, ID, Radio, callback, asyncState)
        End Function

        ''' <summary>
        ''' Writes the returned Radio into the caller's variable and returns the bytes from the same
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_Load(ByRef Radio As Short, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudCommon.ICloudCommon.EndStatistika_Load
            Return MyBase.Channel.EndStatistika_Load(Radio, result)
        End Function

        ''' <summary>
        ''' Index 2 carries the Radio value to send; the local copy is not read after Begin returns.
        ''' </summary>
        Private Function OnBeginStatistika_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim Radio As Short = CType(inValues(2),Short)
            Return Me.BeginStatistika_Load(FirmaID, ID, Radio, callback, asyncState)
        End Function

        ''' <summary>
        ''' Radio starts at 0, the Short default, and End overwrites it. The array is {Radio,
        ''' retVal}: if the service returns Radio 3 and 100 bytes, e.Results is {3S, bytes(100)}.
        ''' </summary>
        Private Function OnEndStatistika_Load(ByVal result As System.IAsyncResult) As Object()
            Dim Radio As Short = Me.GetDefaultValueForInitialization(Of Short)
            Dim retVal() As Byte = Me.EndStatistika_Load(Radio, result)
            Return New Object() {Radio, retVal}
        End Function

        ''' <summary>
        ''' Statistika_LoadCompletedEventArgs receives the two-element array built above.
        ''' </summary>
        Private Sub OnStatistika_LoadCompleted(ByVal state As Object)
            If (Not (Me.Statistika_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_LoadCompleted(Me, New Statistika_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub Statistika_LoadAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Radio As Short)
            Me.Statistika_LoadAsync(FirmaID, ID, Radio, Nothing)
        End Sub

        ''' <summary>
        ''' Radio is ByVal here, so only the completed event sees the returned value; the array sent
        ''' is {FirmaID, ID, Radio}.
        ''' </summary>
        Public Overloads Sub Statistika_LoadAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal Radio As Short, ByVal userState As Object)
            If (Me.onBeginStatistika_LoadDelegate Is Nothing) Then
                Me.onBeginStatistika_LoadDelegate = AddressOf Me.OnBeginStatistika_Load
            End If
            If (Me.onEndStatistika_LoadDelegate Is Nothing) Then
                Me.onEndStatistika_LoadDelegate = AddressOf Me.OnEndStatistika_Load
            End If
            If (Me.onStatistika_LoadCompletedDelegate Is Nothing) Then
                Me.onStatistika_LoadCompletedDelegate = AddressOf Me.OnStatistika_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistika_LoadDelegate, New Object() {FirmaID, ID, Radio}, Me.onEndStatistika_LoadDelegate, Me.onStatistika_LoadCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and the Short ZaModul and returns a DataSet.
        ''' </summary>
        Public Function Statistika_Combo(ByVal FirmaID As String, ByVal ZaModul As Short) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.Statistika_Combo
            Return MyBase.Channel.Statistika_Combo(FirmaID, ZaModul)
        End Function

        ''' <summary>
        ''' Begin half of Statistika_Combo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_Combo(ByVal FirmaID As String, ByVal ZaModul As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistika_Combo
            Return MyBase.Channel.BeginStatistika_Combo(FirmaID, ZaModul, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the DataSet for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_Combo(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndStatistika_Combo
            Return MyBase.Channel.EndStatistika_Combo(result)
        End Function

        ''' <summary>
        ''' Index 1 is unboxed to Short; Statistika_ComboAsync boxes ZaModul as Short.
        ''' </summary>
        Private Function OnBeginStatistika_Combo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaModul As Short = CType(inValues(1),Short)
            Return Me.BeginStatistika_Combo(FirmaID, ZaModul, callback, asyncState)
        End Function

        ''' <summary>
        ''' One-element results holding the DataSet.
        ''' </summary>
        Private Function OnEndStatistika_Combo(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndStatistika_Combo(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises Statistika_ComboCompleted when subscribed.
        ''' </summary>
        Private Sub OnStatistika_ComboCompleted(ByVal state As Object)
            If (Not (Me.Statistika_ComboCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_ComboCompleted(Me, New Statistika_ComboCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub Statistika_ComboAsync(ByVal FirmaID As String, ByVal ZaModul As Short)
            Me.Statistika_ComboAsync(FirmaID, ZaModul, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, ZaModul}.
        ''' </summary>
        Public Overloads Sub Statistika_ComboAsync(ByVal FirmaID As String, ByVal ZaModul As Short, ByVal userState As Object)
            If (Me.onBeginStatistika_ComboDelegate Is Nothing) Then
                Me.onBeginStatistika_ComboDelegate = AddressOf Me.OnBeginStatistika_Combo
            End If
            If (Me.onEndStatistika_ComboDelegate Is Nothing) Then
                Me.onEndStatistika_ComboDelegate = AddressOf Me.OnEndStatistika_Combo
            End If
            If (Me.onStatistika_ComboCompletedDelegate Is Nothing) Then
                Me.onStatistika_ComboCompletedDelegate = AddressOf Me.OnStatistika_ComboCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistika_ComboDelegate, New Object() {FirmaID, ZaModul}, Me.onEndStatistika_ComboDelegate, Me.onStatistika_ComboCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and ID and returns the service's string reply.
        ''' </summary>
        Public Function Statistika_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudCommon.ICloudCommon.Statistika_BrisiDefiniciju
            Return MyBase.Channel.Statistika_BrisiDefiniciju(FirmaID, ID)
        End Function

        ''' <summary>
        ''' Begin half of Statistika_BrisiDefiniciju.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistika_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistika_BrisiDefiniciju
            Return MyBase.Channel.BeginStatistika_BrisiDefiniciju(FirmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the string reply or throws the call's failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistika_BrisiDefiniciju(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudCommon.ICloudCommon.EndStatistika_BrisiDefiniciju
            Return MyBase.Channel.EndStatistika_BrisiDefiniciju(result)
        End Function

        ''' <summary>
        ''' Unpacks FirmaID at index 0 and the Integer ID at index 1.
        ''' </summary>
        Private Function OnBeginStatistika_BrisiDefiniciju(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginStatistika_BrisiDefiniciju(FirmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' The string reply goes into element 0.
        ''' </summary>
        Private Function OnEndStatistika_BrisiDefiniciju(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndStatistika_BrisiDefiniciju(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises Statistika_BrisiDefinicijuCompleted if a handler is attached.
        ''' </summary>
        Private Sub OnStatistika_BrisiDefinicijuCompleted(ByVal state As Object)
            If (Not (Me.Statistika_BrisiDefinicijuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent Statistika_BrisiDefinicijuCompleted(Me, New Statistika_BrisiDefinicijuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub Statistika_BrisiDefinicijuAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.Statistika_BrisiDefinicijuAsync(FirmaID, ID, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, ID}.
        ''' </summary>
        Public Overloads Sub Statistika_BrisiDefinicijuAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginStatistika_BrisiDefinicijuDelegate Is Nothing) Then
                Me.onBeginStatistika_BrisiDefinicijuDelegate = AddressOf Me.OnBeginStatistika_BrisiDefiniciju
            End If
            If (Me.onEndStatistika_BrisiDefinicijuDelegate Is Nothing) Then
                Me.onEndStatistika_BrisiDefinicijuDelegate = AddressOf Me.OnEndStatistika_BrisiDefiniciju
            End If
            If (Me.onStatistika_BrisiDefinicijuCompletedDelegate Is Nothing) Then
                Me.onStatistika_BrisiDefinicijuCompletedDelegate = AddressOf Me.OnStatistika_BrisiDefinicijuCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistika_BrisiDefinicijuDelegate, New Object() {FirmaID, ID}, Me.onEndStatistika_BrisiDefinicijuDelegate, Me.onStatistika_BrisiDefinicijuCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Nothing comes back, but the call still blocks until the channel call returns, and any
        ''' communication failure is thrown here.
        ''' </summary>
        Public Sub PrijavaGreske(ByVal DetaljiGreske As String) Implements LineWin.CloudCommon.ICloudCommon.PrijavaGreske
            MyBase.Channel.PrijavaGreske(DetaljiGreske)
        End Sub

        ''' <summary>
        ''' Begin half of PrijavaGreske; the IAsyncResult is still needed to finish the call with
        ''' EndPrijavaGreske.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrijavaGreske(ByVal DetaljiGreske As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginPrijavaGreske
            Return MyBase.Channel.BeginPrijavaGreske(DetaljiGreske, callback, asyncState)
        End Function

        ''' <summary>
        ''' Has no value to return, but it must still be called so that a failed send is observed as
        ''' an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndPrijavaGreske(ByVal result As System.IAsyncResult) Implements LineWin.CloudCommon.ICloudCommon.EndPrijavaGreske
            MyBase.Channel.EndPrijavaGreske(result)
        End Sub

        ''' <summary>
        ''' The single argument DetaljiGreske sits at index 0.
        ''' </summary>
        Private Function OnBeginPrijavaGreske(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim DetaljiGreske As String = CType(inValues(0),String)
            Return Me.BeginPrijavaGreske(DetaljiGreske, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns Nothing instead of an array because there are no outputs; EndPrijavaGreske is
        ''' still called so a failure reaches the handler as e.Error.
        ''' </summary>
        Private Function OnEndPrijavaGreske(ByVal result As System.IAsyncResult) As Object()
            Me.EndPrijavaGreske(result)
            Return Nothing
        End Function

        ''' <summary>
        ''' Builds a plain AsyncCompletedEventArgs from the error, the cancellation flag and the
        ''' user token only, since there are no results to pass on.
        ''' </summary>
        Private Sub OnPrijavaGreskeCompleted(ByVal state As Object)
            If (Not (Me.PrijavaGreskeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrijavaGreskeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub PrijavaGreskeAsync(ByVal DetaljiGreske As String)
            Me.PrijavaGreskeAsync(DetaljiGreske, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {DetaljiGreske}; the completed event reports only success or error.
        ''' </summary>
        Public Overloads Sub PrijavaGreskeAsync(ByVal DetaljiGreske As String, ByVal userState As Object)
            If (Me.onBeginPrijavaGreskeDelegate Is Nothing) Then
                Me.onBeginPrijavaGreskeDelegate = AddressOf Me.OnBeginPrijavaGreske
            End If
            If (Me.onEndPrijavaGreskeDelegate Is Nothing) Then
                Me.onEndPrijavaGreskeDelegate = AddressOf Me.OnEndPrijavaGreske
            End If
            If (Me.onPrijavaGreskeCompletedDelegate Is Nothing) Then
                Me.onPrijavaGreskeCompletedDelegate = AddressOf Me.OnPrijavaGreskeCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginPrijavaGreskeDelegate, New Object() {DetaljiGreske}, Me.onEndPrijavaGreskeDelegate, Me.onPrijavaGreskeCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and the current sMessage; sMessage is replaced by the service's message
        ''' and the DataSet is returned.
        ''' </summary>
        Public Function SQLExport_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.SQLExport_Procedure
            Return MyBase.Channel.SQLExport_Procedure(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' sMessage goes out as input; the returned message arrives only through
        ''' EndSQLExport_Procedure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExport_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExport_Procedure
            Return MyBase.Channel.BeginSQLExport_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Fills sMessage and returns the DataSet, both from the same reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExport_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndSQLExport_Procedure
            Return MyBase.Channel.EndSQLExport_Procedure(sMessage, result)
        End Function

        ''' <summary>
        ''' Index 0 FirmaID, index 1 the outgoing sMessage.
        ''' </summary>
        Private Function OnBeginSQLExport_Procedure(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginSQLExport_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' sMessage starts as Nothing and End fills it; e.Results is {message, DataSet}, so the
        ''' message is element 0 and the data element 1.
        ''' </summary>
        Private Function OnEndSQLExport_Procedure(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSQLExport_Procedure(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExport_ProcedureCompleted with the two-element results.
        ''' </summary>
        Private Sub OnSQLExport_ProcedureCompleted(ByVal state As Object)
            If (Not (Me.SQLExport_ProcedureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExport_ProcedureCompleted(Me, New SQLExport_ProcedureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub SQLExport_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.SQLExport_ProcedureAsync(FirmaID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' sMessage is ByVal, so the caller's string is never changed; the service's message is
        ''' available only in the completed event.
        ''' </summary>
        Public Overloads Sub SQLExport_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExport_ProcedureDelegate Is Nothing) Then
                Me.onBeginSQLExport_ProcedureDelegate = AddressOf Me.OnBeginSQLExport_Procedure
            End If
            If (Me.onEndSQLExport_ProcedureDelegate Is Nothing) Then
                Me.onEndSQLExport_ProcedureDelegate = AddressOf Me.OnEndSQLExport_Procedure
            End If
            If (Me.onSQLExport_ProcedureCompletedDelegate Is Nothing) Then
                Me.onSQLExport_ProcedureCompletedDelegate = AddressOf Me.OnSQLExport_ProcedureCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExport_ProcedureDelegate, New Object() {FirmaID, sMessage}, Me.onEndSQLExport_ProcedureDelegate, Me.onSQLExport_ProcedureCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends the FirmaID, the Procedura string and the DSPars DataSet along with sMessage;
        ''' returns a DataSet and overwrites sMessage with the service's message.
        ''' </summary>
        Public Function SQLExport_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.SQLExport_Procedura
            Return MyBase.Channel.SQLExport_Procedura(FirmaID, Procedura, DSPars, sMessage)
        End Function

        ''' <summary>
        ''' Begin half of SQLExport_Procedura; the three inputs and sMessage precede callback and
        ''' asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExport_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExport_Procedura
            Return MyBase.Channel.BeginSQLExport_Procedura(FirmaID, Procedura, DSPars, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the DataSet and writes the returned message into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExport_Procedura(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndSQLExport_Procedura
            Return MyBase.Channel.EndSQLExport_Procedura(sMessage, result)
        End Function

        ''' <summary>
        ''' Four positions: 0 FirmaID, 1 Procedura, 2 DSPars, 3 sMessage. FirmaID, Procedura and
        ''' sMessage are all strings, so an order slip between them would not be caught by the
        ''' casts.
        ''' </summary>
        Private Function OnBeginSQLExport_Procedura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Procedura As String = CType(inValues(1),String)
            Dim DSPars As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginSQLExport_Procedura(FirmaID, Procedura, DSPars, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Results order is {sMessage, DataSet}, the same layout as SQLExport_Procedure.
        ''' </summary>
        Private Function OnEndSQLExport_Procedura(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSQLExport_Procedura(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExport_ProceduraCompleted when subscribed.
        ''' </summary>
        Private Sub OnSQLExport_ProceduraCompleted(ByVal state As Object)
            If (Not (Me.SQLExport_ProceduraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExport_ProceduraCompleted(Me, New SQLExport_ProceduraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub SQLExport_ProceduraAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal sMessage As String)
            Me.SQLExport_ProceduraAsync(FirmaID, Procedura, DSPars, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Array {FirmaID, Procedura, DSPars, sMessage} in the order OnBeginSQLExport_Procedura
        ''' reads it.
        ''' </summary>
        Public Overloads Sub SQLExport_ProceduraAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExport_ProceduraDelegate Is Nothing) Then
                Me.onBeginSQLExport_ProceduraDelegate = AddressOf Me.OnBeginSQLExport_Procedura
            End If
            If (Me.onEndSQLExport_ProceduraDelegate Is Nothing) Then
                Me.onEndSQLExport_ProceduraDelegate = AddressOf Me.OnEndSQLExport_Procedura
            End If
            If (Me.onSQLExport_ProceduraCompletedDelegate Is Nothing) Then
                Me.onSQLExport_ProceduraCompletedDelegate = AddressOf Me.OnSQLExport_ProceduraCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExport_ProceduraDelegate, New Object() {FirmaID, Procedura, DSPars, sMessage}, Me.onEndSQLExport_ProceduraDelegate, Me.onSQLExport_ProceduraCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Same call shape as SQLExport_Procedure (FirmaID plus an in-out sMessage, returning a
        ''' DataSet) but reaches the SQLExportPivot_Procedure contract operation.
        ''' </summary>
        Public Function SQLExportPivot_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.SQLExportPivot_Procedure
            Return MyBase.Channel.SQLExportPivot_Procedure(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' Begin half; the returned message is delivered only by EndSQLExportPivot_Procedure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportPivot_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExportPivot_Procedure
            Return MyBase.Channel.BeginSQLExportPivot_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Writes the returned message into sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportPivot_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndSQLExportPivot_Procedure
            Return MyBase.Channel.EndSQLExportPivot_Procedure(sMessage, result)
        End Function

        ''' <summary>
        ''' Unpacks FirmaID and the outgoing sMessage from indices 0 and 1.
        ''' </summary>
        Private Function OnBeginSQLExportPivot_Procedure(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginSQLExportPivot_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Produces {sMessage, DataSet}, with sMessage starting as Nothing before End fills it.
        ''' </summary>
        Private Function OnEndSQLExportPivot_Procedure(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSQLExportPivot_Procedure(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExportPivot_ProcedureCompleted on the captured context.
        ''' </summary>
        Private Sub OnSQLExportPivot_ProcedureCompleted(ByVal state As Object)
            If (Not (Me.SQLExportPivot_ProcedureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportPivot_ProcedureCompleted(Me, New SQLExportPivot_ProcedureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.SQLExportPivot_ProcedureAsync(FirmaID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, sMessage}.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExportPivot_ProcedureDelegate Is Nothing) Then
                Me.onBeginSQLExportPivot_ProcedureDelegate = AddressOf Me.OnBeginSQLExportPivot_Procedure
            End If
            If (Me.onEndSQLExportPivot_ProcedureDelegate Is Nothing) Then
                Me.onEndSQLExportPivot_ProcedureDelegate = AddressOf Me.OnEndSQLExportPivot_Procedure
            End If
            If (Me.onSQLExportPivot_ProcedureCompletedDelegate Is Nothing) Then
                Me.onSQLExportPivot_ProcedureCompletedDelegate = AddressOf Me.OnSQLExportPivot_ProcedureCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExportPivot_ProcedureDelegate, New Object() {FirmaID, sMessage}, Me.onEndSQLExportPivot_ProcedureDelegate, Me.onSQLExportPivot_ProcedureCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Same call shape as SQLExport_Procedure but reaches SQLExportTree_Procedure; blocks until
        ''' the DataSet and message return.
        ''' </summary>
        Public Function SQLExportTree_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.SQLExportTree_Procedure
            Return MyBase.Channel.SQLExportTree_Procedure(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' Begin half of SQLExportTree_Procedure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportTree_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExportTree_Procedure
            Return MyBase.Channel.BeginSQLExportTree_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Fills sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportTree_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndSQLExportTree_Procedure
            Return MyBase.Channel.EndSQLExportTree_Procedure(sMessage, result)
        End Function

        ''' <summary>
        ''' Index 0 FirmaID, index 1 the outgoing message.
        ''' </summary>
        Private Function OnBeginSQLExportTree_Procedure(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginSQLExportTree_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Results layout {sMessage, DataSet}.
        ''' </summary>
        Private Function OnEndSQLExportTree_Procedure(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSQLExportTree_Procedure(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExportTree_ProcedureCompleted if a handler is attached.
        ''' </summary>
        Private Sub OnSQLExportTree_ProcedureCompleted(ByVal state As Object)
            If (Not (Me.SQLExportTree_ProcedureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportTree_ProcedureCompleted(Me, New SQLExportTree_ProcedureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub SQLExportTree_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.SQLExportTree_ProcedureAsync(FirmaID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, sMessage}.
        ''' </summary>
        Public Overloads Sub SQLExportTree_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExportTree_ProcedureDelegate Is Nothing) Then
                Me.onBeginSQLExportTree_ProcedureDelegate = AddressOf Me.OnBeginSQLExportTree_Procedure
            End If
            If (Me.onEndSQLExportTree_ProcedureDelegate Is Nothing) Then
                Me.onEndSQLExportTree_ProcedureDelegate = AddressOf Me.OnEndSQLExportTree_Procedure
            End If
            If (Me.onSQLExportTree_ProcedureCompletedDelegate Is Nothing) Then
                Me.onSQLExportTree_ProcedureCompletedDelegate = AddressOf Me.OnSQLExportTree_ProcedureCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExportTree_ProcedureDelegate, New Object() {FirmaID, sMessage}, Me.onEndSQLExportTree_ProcedureDelegate, Me.onSQLExportTree_ProcedureCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' The only operation with two in-out parameters: DS and sMessage are both sent and then
        ''' replaced by the values the service returns, alongside the returned byte array.
        ''' </summary>
        Public Function SQLExportTree_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef DS As System.Data.DataSet, ByRef sMessage As String) As Byte() Implements LineWin.CloudCommon.ICloudCommon.SQLExportTree_Procedura_Byte
            Return MyBase.Channel.SQLExportTree_Procedura_Byte(FirmaID, Procedura, DSPars, DS, sMessage)
        End Function

        ''' <summary>
        ''' DS and sMessage are sent as inputs; the versions returned by the service arrive only
        ''' through EndSQLExportTree_Procedura_Byte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportTree_Procedura_Byte(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExportTree_Procedura_Byte
            Return MyBase.Channel.BeginSQLExportTree_Procedura_Byte(FirmaID, Procedura, DSPars, DS, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Overwrites both DS and sMessage, then returns the bytes; all three come from one reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportTree_Procedura_Byte(ByRef DS As System.Data.DataSet, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudCommon.ICloudCommon.EndSQLExportTree_Procedura_Byte
            Return MyBase.Channel.EndSQLExportTree_Procedura_Byte(DS, sMessage, result)
        End Function

        ''' <summary>
        ''' Five positions: 0 FirmaID, 1 Procedura, 2 DSPars, 3 DS, 4 sMessage. DSPars and DS are
        ''' both DataSets, so swapping them would pass the casts.
        ''' </summary>
        Private Function OnBeginSQLExportTree_Procedura_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Procedura As String = CType(inValues(1),String)
            Dim DSPars As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim DS As System.Data.DataSet = CType(inValues(3),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginSQLExportTree_Procedura_Byte(FirmaID, Procedura, DSPars, DS, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Both out values start at their defaults (Nothing) and End fills them. The array is {DS,
        ''' sMessage, bytes}: two out values in parameter order, then the return value last.
        ''' </summary>
        Private Function OnEndSQLExportTree_Procedura_Byte(ByVal result As System.IAsyncResult) As Object()
            Dim DS As System.Data.DataSet = Me.GetDefaultValueForInitialization(Of System.Data.DataSet)
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndSQLExportTree_Procedura_Byte(DS, sMessage, result)
            Return New Object() {DS, sMessage, retVal}
        End Function

        ''' <summary>
        ''' SQLExportTree_Procedura_ByteCompletedEventArgs receives the three-element array in the
        ''' order built above.
        ''' </summary>
        Private Sub OnSQLExportTree_Procedura_ByteCompleted(ByVal state As Object)
            If (Not (Me.SQLExportTree_Procedura_ByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportTree_Procedura_ByteCompleted(Me, New SQLExportTree_Procedura_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SQLExportTree_Procedura_ByteAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.SQLExportTree_Procedura_ByteAsync(FirmaID, Procedura, DSPars, DS, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' DS and sMessage are ByVal here, so the caller's variables are untouched; their returned
        ''' versions reach only the completed event. The array sent is {FirmaID, Procedura, DSPars,
        ''' DS, sMessage}.
        ''' </summary>
        Public Overloads Sub SQLExportTree_Procedura_ByteAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExportTree_Procedura_ByteDelegate Is Nothing) Then
                Me.onBeginSQLExportTree_Procedura_ByteDelegate = AddressOf Me.OnBeginSQLExportTree_Procedura_Byte
            End If
            If (Me.onEndSQLExportTree_Procedura_ByteDelegate Is Nothing) Then
                Me.onEndSQLExportTree_Procedura_ByteDelegate = AddressOf Me.OnEndSQLExportTree_Procedura_Byte
            End If
            If (Me.onSQLExportTree_Procedura_ByteCompletedDelegate Is Nothing) Then
                Me.onSQLExportTree_Procedura_ByteCompletedDelegate = AddressOf Me.OnSQLExportTree_Procedura_ByteCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExportTree_Procedura_ByteDelegate, New Object() {FirmaID, Procedura, DSPars, DS, sMessage}, Me.onEndSQLExportTree_Procedura_ByteDelegate, Me.onSQLExportTree_Procedura_ByteCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Same call shape as SQLExport_Procedure, aimed at the SQLExportEDI_Procedure operation.
        ''' </summary>
        Public Function SQLExportEDI_Procedure(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.SQLExportEDI_Procedure
            Return MyBase.Channel.SQLExportEDI_Procedure(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' Begin half; the returned message is available only from End.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportEDI_Procedure(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExportEDI_Procedure
            Return MyBase.Channel.BeginSQLExportEDI_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Writes the message into sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportEDI_Procedure(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndSQLExportEDI_Procedure
            Return MyBase.Channel.EndSQLExportEDI_Procedure(sMessage, result)
        End Function

        ''' <summary>
        ''' FirmaID at index 0, outgoing sMessage at index 1.
        ''' </summary>
        Private Function OnBeginSQLExportEDI_Procedure(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginSQLExportEDI_Procedure(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Results {sMessage, DataSet}, with sMessage first.
        ''' </summary>
        Private Function OnEndSQLExportEDI_Procedure(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSQLExportEDI_Procedure(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExportEDI_ProcedureCompleted when subscribed.
        ''' </summary>
        Private Sub OnSQLExportEDI_ProcedureCompleted(ByVal state As Object)
            If (Not (Me.SQLExportEDI_ProcedureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportEDI_ProcedureCompleted(Me, New SQLExportEDI_ProcedureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub SQLExportEDI_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.SQLExportEDI_ProcedureAsync(FirmaID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, sMessage}.
        ''' </summary>
        Public Overloads Sub SQLExportEDI_ProcedureAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExportEDI_ProcedureDelegate Is Nothing) Then
                Me.onBeginSQLExportEDI_ProcedureDelegate = AddressOf Me.OnBeginSQLExportEDI_Procedure
            End If
            If (Me.onEndSQLExportEDI_ProcedureDelegate Is Nothing) Then
                Me.onEndSQLExportEDI_ProcedureDelegate = AddressOf Me.OnEndSQLExportEDI_Procedure
            End If
            If (Me.onSQLExportEDI_ProcedureCompletedDelegate Is Nothing) Then
                Me.onSQLExportEDI_ProcedureCompletedDelegate = AddressOf Me.OnSQLExportEDI_ProcedureCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExportEDI_ProcedureDelegate, New Object() {FirmaID, sMessage}, Me.onEndSQLExportEDI_ProcedureDelegate, Me.onSQLExportEDI_ProcedureCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Unlike the other Procedura calls, it has no sMessage parameter: it sends FirmaID,
        ''' Procedura and DSPars and returns only a string.
        ''' </summary>
        Public Function SQLExportEDI_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet) As String Implements LineWin.CloudCommon.ICloudCommon.SQLExportEDI_Procedura
            Return MyBase.Channel.SQLExportEDI_Procedura(FirmaID, Procedura, DSPars)
        End Function

        ''' <summary>
        ''' Begin half of SQLExportEDI_Procedura.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportEDI_Procedura(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExportEDI_Procedura
            Return MyBase.Channel.BeginSQLExportEDI_Procedura(FirmaID, Procedura, DSPars, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the string for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportEDI_Procedura(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudCommon.ICloudCommon.EndSQLExportEDI_Procedura
            Return MyBase.Channel.EndSQLExportEDI_Procedura(result)
        End Function

        ''' <summary>
        ''' Three positions: 0 FirmaID, 1 Procedura, 2 DSPars.
        ''' </summary>
        Private Function OnBeginSQLExportEDI_Procedura(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Procedura As String = CType(inValues(1),String)
            Dim DSPars As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Return Me.BeginSQLExportEDI_Procedura(FirmaID, Procedura, DSPars, callback, asyncState)
        End Function

        ''' <summary>
        ''' One-element results, since there is no out parameter.
        ''' </summary>
        Private Function OnEndSQLExportEDI_Procedura(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndSQLExportEDI_Procedura(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExportEDI_ProceduraCompleted with the string, or with the error.
        ''' </summary>
        Private Sub OnSQLExportEDI_ProceduraCompleted(ByVal state As Object)
            If (Not (Me.SQLExportEDI_ProceduraCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportEDI_ProceduraCompleted(Me, New SQLExportEDI_ProceduraCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SQLExportEDI_ProceduraAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet)
            Me.SQLExportEDI_ProceduraAsync(FirmaID, Procedura, DSPars, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, Procedura, DSPars}.
        ''' </summary>
        Public Overloads Sub SQLExportEDI_ProceduraAsync(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginSQLExportEDI_ProceduraDelegate Is Nothing) Then
                Me.onBeginSQLExportEDI_ProceduraDelegate = AddressOf Me.OnBeginSQLExportEDI_Procedura
            End If
            If (Me.onEndSQLExportEDI_ProceduraDelegate Is Nothing) Then
                Me.onEndSQLExportEDI_ProceduraDelegate = AddressOf Me.OnEndSQLExportEDI_Procedura
            End If
            If (Me.onSQLExportEDI_ProceduraCompletedDelegate Is Nothing) Then
                Me.onSQLExportEDI_ProceduraCompletedDelegate = AddressOf Me.OnSQLExportEDI_ProceduraCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExportEDI_ProceduraDelegate, New Object() {FirmaID, Procedura, DSPars}, Me.onEndSQLExportEDI_ProceduraDelegate, Me.onSQLExportEDI_ProceduraCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Has the shape of Statistika_Snimi without the Radio argument: five values in, an Integer
        ''' back.
        ''' </summary>
        Public Function StatistikaUD_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Modul As Short, ByVal Data() As Byte) As Integer Implements LineWin.CloudCommon.ICloudCommon.StatistikaUD_Snimi
            Return MyBase.Channel.StatistikaUD_Snimi(FirmaID, ID_0AsNew, Naziv, Modul, Data)
        End Function

        ''' <summary>
        ''' Begin half of StatistikaUD_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistikaUD_Snimi(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Modul As Short, ByVal Data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistikaUD_Snimi
            Return MyBase.Channel.BeginStatistikaUD_Snimi(FirmaID, ID_0AsNew, Naziv, Modul, Data, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the Integer for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistikaUD_Snimi(ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudCommon.ICloudCommon.EndStatistikaUD_Snimi
            Return MyBase.Channel.EndStatistikaUD_Snimi(result)
        End Function

        ''' <summary>
        ''' With no Radio, Modul sits at index 3 and Data at index 4, one position earlier than in
        ''' OnBeginStatistika_Snimi; code copied between the two must shift these indices.
        ''' </summary>
        Private Function OnBeginStatistikaUD_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID_0AsNew As Integer = CType(inValues(1),Integer)
            Dim Naziv As String = CType(inValues(2),String)
            Dim Modul As Short = CType(inValues(3),Short)
            Dim Data() As Byte = CType(inValues(4),Byte())
            Return Me.BeginStatistikaUD_Snimi(FirmaID, ID_0AsNew, Naziv, Modul, Data, callback, asyncState)
        End Function

        ''' <summary>
        ''' Boxes the Integer into a one-element array.
        ''' </summary>
        Private Function OnEndStatistikaUD_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Integer = Me.EndStatistikaUD_Snimi(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises StatistikaUD_SnimiCompleted if a handler is attached.
        ''' </summary>
        Private Sub OnStatistikaUD_SnimiCompleted(ByVal state As Object)
            If (Not (Me.StatistikaUD_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent StatistikaUD_SnimiCompleted(Me, New StatistikaUD_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub StatistikaUD_SnimiAsync(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Modul As Short, ByVal Data() As Byte)
            Me.StatistikaUD_SnimiAsync(FirmaID, ID_0AsNew, Naziv, Modul, Data, Nothing)
        End Sub

        ''' <summary>
        ''' Array {FirmaID, ID_0AsNew, Naziv, Modul, Data}, matching the five reads in
        ''' OnBeginStatistikaUD_Snimi.
        ''' </summary>
        Public Overloads Sub StatistikaUD_SnimiAsync(ByVal FirmaID As String, ByVal ID_0AsNew As Integer, ByVal Naziv As String, ByVal Modul As Short, ByVal Data() As Byte, ByVal userState As Object)
            If (Me.onBeginStatistikaUD_SnimiDelegate Is Nothing) Then
                Me.onBeginStatistikaUD_SnimiDelegate = AddressOf Me.OnBeginStatistikaUD_Snimi
            End If
            If (Me.onEndStatistikaUD_SnimiDelegate Is Nothing) Then
                Me.onEndStatistikaUD_SnimiDelegate = AddressOf Me.OnEndStatistikaUD_Snimi
            End If
            If (Me.onStatistikaUD_SnimiCompletedDelegate Is Nothing) Then
                Me.onStatistikaUD_SnimiCompletedDelegate = AddressOf Me.OnStatistikaUD_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistikaUD_SnimiDelegate, New Object() {FirmaID, ID_0AsNew, Naziv, Modul, Data}, Me.onEndStatistikaUD_SnimiDelegate, Me.onStatistikaUD_SnimiCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Unlike Statistika_Load there is no Radio in-out parameter; only the byte array comes
        ''' back.
        ''' </summary>
        Public Function StatistikaUD_Load(ByVal FirmaID As String, ByVal ID As Integer) As Byte() Implements LineWin.CloudCommon.ICloudCommon.StatistikaUD_Load
            Return MyBase.Channel.StatistikaUD_Load(FirmaID, ID)
        End Function

        ''' <summary>
        ''' Begin half of StatistikaUD_Load.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistikaUD_Load(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistikaUD_Load
            Return MyBase.Channel.BeginStatistikaUD_Load(FirmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the bytes for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistikaUD_Load(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudCommon.ICloudCommon.EndStatistikaUD_Load
            Return MyBase.Channel.EndStatistikaUD_Load(result)
        End Function

        ''' <summary>
        ''' FirmaID at index 0, Integer ID at index 1.
        ''' </summary>
        Private Function OnBeginStatistikaUD_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginStatistikaUD_Load(FirmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' A single-element results array, since there is no out value to put ahead of the bytes as
        ''' OnEndStatistika_Load does.
        ''' </summary>
        Private Function OnEndStatistikaUD_Load(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndStatistikaUD_Load(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises StatistikaUD_LoadCompleted on the captured context.
        ''' </summary>
        Private Sub OnStatistikaUD_LoadCompleted(ByVal state As Object)
            If (Not (Me.StatistikaUD_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent StatistikaUD_LoadCompleted(Me, New StatistikaUD_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub StatistikaUD_LoadAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.StatistikaUD_LoadAsync(FirmaID, ID, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, ID}.
        ''' </summary>
        Public Overloads Sub StatistikaUD_LoadAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginStatistikaUD_LoadDelegate Is Nothing) Then
                Me.onBeginStatistikaUD_LoadDelegate = AddressOf Me.OnBeginStatistikaUD_Load
            End If
            If (Me.onEndStatistikaUD_LoadDelegate Is Nothing) Then
                Me.onEndStatistikaUD_LoadDelegate = AddressOf Me.OnEndStatistikaUD_Load
            End If
            If (Me.onStatistikaUD_LoadCompletedDelegate Is Nothing) Then
                Me.onStatistikaUD_LoadCompletedDelegate = AddressOf Me.OnStatistikaUD_LoadCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistikaUD_LoadDelegate, New Object() {FirmaID, ID}, Me.onEndStatistikaUD_LoadDelegate, Me.onStatistikaUD_LoadCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and ID and returns the service's string.
        ''' </summary>
        Public Function StatistikaUD_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer) As String Implements LineWin.CloudCommon.ICloudCommon.StatistikaUD_BrisiDefiniciju
            Return MyBase.Channel.StatistikaUD_BrisiDefiniciju(FirmaID, ID)
        End Function

        ''' <summary>
        ''' Begin half of StatistikaUD_BrisiDefiniciju.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistikaUD_BrisiDefiniciju(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistikaUD_BrisiDefiniciju
            Return MyBase.Channel.BeginStatistikaUD_BrisiDefiniciju(FirmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the string reply or throws the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistikaUD_BrisiDefiniciju(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudCommon.ICloudCommon.EndStatistikaUD_BrisiDefiniciju
            Return MyBase.Channel.EndStatistikaUD_BrisiDefiniciju(result)
        End Function

        ''' <summary>
        ''' Unpacks FirmaID and the Integer ID.
        ''' </summary>
        Private Function OnBeginStatistikaUD_BrisiDefiniciju(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Return Me.BeginStatistikaUD_BrisiDefiniciju(FirmaID, ID, callback, asyncState)
        End Function

        ''' <summary>
        ''' The string goes into element 0 of the results.
        ''' </summary>
        Private Function OnEndStatistikaUD_BrisiDefiniciju(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndStatistikaUD_BrisiDefiniciju(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises StatistikaUD_BrisiDefinicijuCompleted when subscribed.
        ''' </summary>
        Private Sub OnStatistikaUD_BrisiDefinicijuCompleted(ByVal state As Object)
            If (Not (Me.StatistikaUD_BrisiDefinicijuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent StatistikaUD_BrisiDefinicijuCompleted(Me, New StatistikaUD_BrisiDefinicijuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub StatistikaUD_BrisiDefinicijuAsync(ByVal FirmaID As String, ByVal ID As Integer)
            Me.StatistikaUD_BrisiDefinicijuAsync(FirmaID, ID, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, ID}.
        ''' </summary>
        Public Overloads Sub StatistikaUD_BrisiDefinicijuAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
            If (Me.onBeginStatistikaUD_BrisiDefinicijuDelegate Is Nothing) Then
                Me.onBeginStatistikaUD_BrisiDefinicijuDelegate = AddressOf Me.OnBeginStatistikaUD_BrisiDefiniciju
            End If
            If (Me.onEndStatistikaUD_BrisiDefinicijuDelegate Is Nothing) Then
                Me.onEndStatistikaUD_BrisiDefinicijuDelegate = AddressOf Me.OnEndStatistikaUD_BrisiDefiniciju
            End If
            If (Me.onStatistikaUD_BrisiDefinicijuCompletedDelegate Is Nothing) Then
                Me.onStatistikaUD_BrisiDefinicijuCompletedDelegate = AddressOf Me.OnStatistikaUD_BrisiDefinicijuCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistikaUD_BrisiDefinicijuDelegate, New Object() {FirmaID, ID}, Me.onEndStatistikaUD_BrisiDefinicijuDelegate, Me.onStatistikaUD_BrisiDefinicijuCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and the Short ZaModul and returns a DataSet.
        ''' </summary>
        Public Function StatistikaUD_Combo(ByVal FirmaID As String, ByVal ZaModul As Short) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.StatistikaUD_Combo
            Return MyBase.Channel.StatistikaUD_Combo(FirmaID, ZaModul)
        End Function

        ''' <summary>
        ''' Begin half of StatistikaUD_Combo.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginStatistikaUD_Combo(ByVal FirmaID As String, ByVal ZaModul As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginStatistikaUD_Combo
            Return MyBase.Channel.BeginStatistikaUD_Combo(FirmaID, ZaModul, callback, asyncState)
        End Function

        ''' <summary>
        ''' Returns the DataSet for the matching Begin call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndStatistikaUD_Combo(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndStatistikaUD_Combo
            Return MyBase.Channel.EndStatistikaUD_Combo(result)
        End Function

        ''' <summary>
        ''' Index 1 is unboxed to Short, as stored by StatistikaUD_ComboAsync.
        ''' </summary>
        Private Function OnBeginStatistikaUD_Combo(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZaModul As Short = CType(inValues(1),Short)
            Return Me.BeginStatistikaUD_Combo(FirmaID, ZaModul, callback, asyncState)
        End Function

        ''' <summary>
        ''' One-element results holding the DataSet.
        ''' </summary>
        Private Function OnEndStatistikaUD_Combo(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndStatistikaUD_Combo(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises StatistikaUD_ComboCompleted if anyone listens.
        ''' </summary>
        Private Sub OnStatistikaUD_ComboCompleted(ByVal state As Object)
            If (Not (Me.StatistikaUD_ComboCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent StatistikaUD_ComboCompleted(Me, New StatistikaUD_ComboCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub StatistikaUD_ComboAsync(ByVal FirmaID As String, ByVal ZaModul As Short)
            Me.StatistikaUD_ComboAsync(FirmaID, ZaModul, Nothing)
        End Sub

        ''' <summary>
        ''' Argument array {FirmaID, ZaModul}.
        ''' </summary>
        Public Overloads Sub StatistikaUD_ComboAsync(ByVal FirmaID As String, ByVal ZaModul As Short, ByVal userState As Object)
            If (Me.onBeginStatistikaUD_ComboDelegate Is Nothing) Then
                Me.onBeginStatistikaUD_ComboDelegate = AddressOf Me.OnBeginStatistikaUD_Combo
            End If
            If (Me.onEndStatistikaUD_ComboDelegate Is Nothing) Then
                Me.onEndStatistikaUD_ComboDelegate = AddressOf Me.OnEndStatistikaUD_Combo
            End If
            If (Me.onStatistikaUD_ComboCompletedDelegate Is Nothing) Then
                Me.onStatistikaUD_ComboCompletedDelegate = AddressOf Me.OnStatistikaUD_ComboCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginStatistikaUD_ComboDelegate, New Object() {FirmaID, ZaModul}, Me.onEndStatistikaUD_ComboDelegate, Me.onStatistikaUD_ComboCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Takes the same inputs as SQLExport_Procedura and returns a DataSet, overwriting sMessage
        ''' with the returned message.
        ''' </summary>
        Public Function SQLExportPivot_Procedura_T1(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.SQLExportPivot_Procedura_T1
            Return MyBase.Channel.SQLExportPivot_Procedura_T1(FirmaID, Procedura, DSPars, sMessage)
        End Function

        ''' <summary>
        ''' Begin half; the returned message only comes through EndSQLExportPivot_Procedura_T1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportPivot_Procedura_T1(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExportPivot_Procedura_T1
            Return MyBase.Channel.BeginSQLExportPivot_Procedura_T1(FirmaID, Procedura, DSPars, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Fills sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportPivot_Procedura_T1(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndSQLExportPivot_Procedura_T1
            Return MyBase.Channel.EndSQLExportPivot_Procedura_T1(sMessage, result)
        End Function

        ''' <summary>
        ''' Reads 0 FirmaID, 1 Procedura, 2 DSPars, 3 sMessage.
        ''' </summary>
        Private Function OnBeginSQLExportPivot_Procedura_T1(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Procedura As String = CType(inValues(1),String)
            Dim DSPars As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginSQLExportPivot_Procedura_T1(FirmaID, Procedura, DSPars, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Results {sMessage, DataSet}.
        ''' </summary>
        Private Function OnEndSQLExportPivot_Procedura_T1(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSQLExportPivot_Procedura_T1(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExportPivot_Procedura_T1Completed when subscribed.
        ''' </summary>
        Private Sub OnSQLExportPivot_Procedura_T1Completed(ByVal state As Object)
            If (Not (Me.SQLExportPivot_Procedura_T1CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportPivot_Procedura_T1Completed(Me, New SQLExportPivot_Procedura_T1CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_Procedura_T1Async(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal sMessage As String)
            Me.SQLExportPivot_Procedura_T1Async(FirmaID, Procedura, DSPars, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Array {FirmaID, Procedura, DSPars, sMessage}.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_Procedura_T1Async(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExportPivot_Procedura_T1Delegate Is Nothing) Then
                Me.onBeginSQLExportPivot_Procedura_T1Delegate = AddressOf Me.OnBeginSQLExportPivot_Procedura_T1
            End If
            If (Me.onEndSQLExportPivot_Procedura_T1Delegate Is Nothing) Then
                Me.onEndSQLExportPivot_Procedura_T1Delegate = AddressOf Me.OnEndSQLExportPivot_Procedura_T1
            End If
            If (Me.onSQLExportPivot_Procedura_T1CompletedDelegate Is Nothing) Then
                Me.onSQLExportPivot_Procedura_T1CompletedDelegate = AddressOf Me.OnSQLExportPivot_Procedura_T1Completed
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExportPivot_Procedura_T1Delegate, New Object() {FirmaID, Procedura, DSPars, sMessage}, Me.onEndSQLExportPivot_Procedura_T1Delegate, Me.onSQLExportPivot_Procedura_T1CompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Same inputs as the T1 variant, but the service's reply is a byte array instead of a
        ''' DataSet.
        ''' </summary>
        Public Function SQLExportPivot_Procedura_T2(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String) As Byte() Implements LineWin.CloudCommon.ICloudCommon.SQLExportPivot_Procedura_T2
            Return MyBase.Channel.SQLExportPivot_Procedura_T2(FirmaID, Procedura, DSPars, sMessage)
        End Function

        ''' <summary>
        ''' Begin half of the T2 call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSQLExportPivot_Procedura_T2(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginSQLExportPivot_Procedura_T2
            Return MyBase.Channel.BeginSQLExportPivot_Procedura_T2(FirmaID, Procedura, DSPars, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Writes the message into sMessage and returns the bytes.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSQLExportPivot_Procedura_T2(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudCommon.ICloudCommon.EndSQLExportPivot_Procedura_T2
            Return MyBase.Channel.EndSQLExportPivot_Procedura_T2(sMessage, result)
        End Function

        ''' <summary>
        ''' Same four positions as the T1 adapter.
        ''' </summary>
        Private Function OnBeginSQLExportPivot_Procedura_T2(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Procedura As String = CType(inValues(1),String)
            Dim DSPars As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginSQLExportPivot_Procedura_T2(FirmaID, Procedura, DSPars, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Results {sMessage, bytes}; element 1 is a Byte() here rather than the DataSet that the
        ''' T1 variant puts there.
        ''' </summary>
        Private Function OnEndSQLExportPivot_Procedura_T2(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndSQLExportPivot_Procedura_T2(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises SQLExportPivot_Procedura_T2Completed if a handler is attached.
        ''' </summary>
        Private Sub OnSQLExportPivot_Procedura_T2Completed(ByVal state As Object)
            If (Not (Me.SQLExportPivot_Procedura_T2CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent SQLExportPivot_Procedura_T2Completed(Me, New SQLExportPivot_Procedura_T2CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_Procedura_T2Async(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal sMessage As String)
            Me.SQLExportPivot_Procedura_T2Async(FirmaID, Procedura, DSPars, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' Array {FirmaID, Procedura, DSPars, sMessage}.
        ''' </summary>
        Public Overloads Sub SQLExportPivot_Procedura_T2Async(ByVal FirmaID As String, ByVal Procedura As String, ByVal DSPars As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSQLExportPivot_Procedura_T2Delegate Is Nothing) Then
                Me.onBeginSQLExportPivot_Procedura_T2Delegate = AddressOf Me.OnBeginSQLExportPivot_Procedura_T2
            End If
            If (Me.onEndSQLExportPivot_Procedura_T2Delegate Is Nothing) Then
                Me.onEndSQLExportPivot_Procedura_T2Delegate = AddressOf Me.OnEndSQLExportPivot_Procedura_T2
            End If
            If (Me.onSQLExportPivot_Procedura_T2CompletedDelegate Is Nothing) Then
                Me.onSQLExportPivot_Procedura_T2CompletedDelegate = AddressOf Me.OnSQLExportPivot_Procedura_T2Completed
            End If
            MyBase.InvokeAsync(Me.onBeginSQLExportPivot_Procedura_T2Delegate, New Object() {FirmaID, Procedura, DSPars, sMessage}, Me.onEndSQLExportPivot_Procedura_T2Delegate, Me.onSQLExportPivot_Procedura_T2CompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends FirmaID and the current sMessage; returns a DataSet and replaces sMessage with the
        ''' service's message.
        ''' </summary>
        Public Function ProvjeraPrijenosnica(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.ProvjeraPrijenosnica
            Return MyBase.Channel.ProvjeraPrijenosnica(FirmaID, sMessage)
        End Function

        ''' <summary>
        ''' Begin half; the returned message arrives only through EndProvjeraPrijenosnica.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProvjeraPrijenosnica(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudCommon.ICloudCommon.BeginProvjeraPrijenosnica
            Return MyBase.Channel.BeginProvjeraPrijenosnica(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' Fills sMessage and returns the DataSet from the same reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProvjeraPrijenosnica(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudCommon.ICloudCommon.EndProvjeraPrijenosnica
            Return MyBase.Channel.EndProvjeraPrijenosnica(sMessage, result)
        End Function

        ''' <summary>
        ''' FirmaID at index 0, outgoing sMessage at index 1.
        ''' </summary>
        Private Function OnBeginProvjeraPrijenosnica(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginProvjeraPrijenosnica(FirmaID, sMessage, callback, asyncState)
        End Function

        ''' <summary>
        ''' sMessage starts as Nothing and End fills it; results are {sMessage, DataSet}.
        ''' </summary>
        Private Function OnEndProvjeraPrijenosnica(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndProvjeraPrijenosnica(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function

        ''' <summary>
        ''' Raises ProvjeraPrijenosnicaCompleted on the context captured by
        ''' ProvjeraPrijenosnicaAsync.
        ''' </summary>
        Private Sub OnProvjeraPrijenosnicaCompleted(ByVal state As Object)
            If (Not (Me.ProvjeraPrijenosnicaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudCommon.ICloudCommon).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProvjeraPrijenosnicaCompleted(Me, New ProvjeraPrijenosnicaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Overload without a user token.
        ''' </summary>
        Public Overloads Sub ProvjeraPrijenosnicaAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.ProvjeraPrijenosnicaAsync(FirmaID, sMessage, Nothing)
        End Sub

        ''' <summary>
        ''' sMessage is ByVal, so only the completed event sees the returned message; the array sent
        ''' is {FirmaID, sMessage}.
        ''' </summary>
        Public Overloads Sub ProvjeraPrijenosnicaAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginProvjeraPrijenosnicaDelegate Is Nothing) Then
                Me.onBeginProvjeraPrijenosnicaDelegate = AddressOf Me.OnBeginProvjeraPrijenosnica
            End If
            If (Me.onEndProvjeraPrijenosnicaDelegate Is Nothing) Then
                Me.onEndProvjeraPrijenosnicaDelegate = AddressOf Me.OnEndProvjeraPrijenosnica
            End If
            If (Me.onProvjeraPrijenosnicaCompletedDelegate Is Nothing) Then
                Me.onProvjeraPrijenosnicaCompletedDelegate = AddressOf Me.OnProvjeraPrijenosnicaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginProvjeraPrijenosnicaDelegate, New Object() {FirmaID, sMessage}, Me.onEndProvjeraPrijenosnicaDelegate, Me.onProvjeraPrijenosnicaCompletedDelegate, userState)
        End Sub
    End Class

End Namespace
