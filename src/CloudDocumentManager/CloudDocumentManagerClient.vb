' Sends every call of the cloud document service through the ClientBase channel, in blocking,
' Begin/End and event forms. In the event form, XAsync packs the arguments into an Object array in
' parameter order and gives InvokeAsync three delegates. OnBeginX unpacks that array by index and
' calls BeginX. OnEndX calls EndX and packs any ByRef outputs first and the return value last, and
' OnXCompleted wraps those results and raises XCompleted. Apart from event handlers, the class
' keeps no state of its own beyond those delegate fields, which are set on first use. Array
' positions are the only link between packing and unpacking, so both sides must change together.
Namespace CloudDocumentManager
    
    ''' <summary>
    ''' Client for the cloud document service. Each operation has three forms: a blocking call, a
    ''' Begin/End pair, and an XAsync method whose outcome arrives through the matching XCompleted
    ''' event. Only the event form returns to the caller's synchronization context. Once the channel
    ''' has faulted, every later call on this instance throws, and a new client has to be created.
    ''' The debugger steps over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CloudDocumentManagerClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager)
        Implements LineWin.CloudDocumentManager.ICloudDocumentManager
        
        ''' <summary>
        ''' Each operation keeps a triple of these: begin adapter, end adapter and completion
        ''' callback for InvokeAsync. They stay Nothing until that operation's first XAsync call and
        ''' are never reset.
        ''' </summary>
        Private onBeginBackUpDataBaseXMLDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for BackUpDataBaseXML. Once BackUpDataBaseXMLAsync has run it points at
        ''' OnEndBackUpDataBaseXML, which InvokeAsync calls after the channel completes to turn the
        ''' reply into a one-element Results array.
        ''' </summary>
        Private onEndBackUpDataBaseXMLDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Holds OnBackUpDataBaseXMLCompleted, the SendOrPostCallback that InvokeAsync posts
        ''' through the AsyncOperation it created for the call.
        ''' </summary>
        Private onBackUpDataBaseXMLCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for BackUpDataBaseCheck. Its target reads a single argument, Firma, from
        ''' the packed array.
        ''' </summary>
        Private onBeginBackUpDataBaseCheckDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for BackUpDataBaseCheck. It yields a one-element Results array holding the
        ''' reply String.
        ''' </summary>
        Private onEndBackUpDataBaseCheckDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for BackUpDataBaseCheck. Its target raises
        ''' BackUpDataBaseCheckCompleted only when a handler is attached.
        ''' </summary>
        Private onBackUpDataBaseCheckCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for CreateFolderStructure. Like BackUpDataBaseCheck, its target unpacks
        ''' only Firma.
        ''' </summary>
        Private onBeginCreateFolderStructureDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for CreateFolderStructure. Its String reply becomes Results(0).
        ''' </summary>
        Private onEndCreateFolderStructureDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for CreateFolderStructure. It is posted once for each finished call,
        ''' failed calls included.
        ''' </summary>
        Private onCreateFolderStructureCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for ListByFileSystem. Its target reads Firma and an input-only sMessage
        ''' from the array.
        ''' </summary>
        Private onBeginListByFileSystemDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for ListByFileSystem. It returns two values, the message before the DataSet.
        ''' </summary>
        Private onEndListByFileSystemDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback that turns the two-value ListByFileSystem results into
        ''' ListByFileSystemCompletedEventArgs.
        ''' </summary>
        Private onListByFileSystemCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for ListByIndexTable. It reads the same two packed inputs as
        ''' ListByFileSystem, but its target calls a different channel operation.
        ''' </summary>
        Private onBeginListByIndexTableDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for ListByIndexTable. It returns {message, DataSet}, in that order.
        ''' </summary>
        Private onEndListByIndexTableDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for ListByIndexTable. It stays Nothing until the first
        ''' ListByIndexTableAsync call.
        ''' </summary>
        Private onListByIndexTableCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for UploadDocument. Its target unpacks five values, the last of them the
        ''' document bytes.
        ''' </summary>
        Private onBeginUploadDocumentDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for UploadDocument. It returns the reply String as the only result.
        ''' </summary>
        Private onEndUploadDocumentDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for UploadDocument. When no handler is attached, its target drops
        ''' the outcome, and any upload error with it.
        ''' </summary>
        Private onUploadDocumentCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for UploadDocument_izServisa. It unpacks the same five values as
        ''' UploadDocument but calls the other operation.
        ''' </summary>
        Private onBeginUploadDocument_izServisaDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for UploadDocument_izServisa, with a single String result.
        ''' </summary>
        Private onEndUploadDocument_izServisaDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback that raises UploadDocument_izServisaCompleted on the captured
        ''' context.
        ''' </summary>
        Private onUploadDocument_izServisaCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for UploadArtikliZip. Its target reads FirmaID and a Byte() from two
        ''' slots.
        ''' </summary>
        Private onBeginUploadArtikliZipDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for UploadArtikliZip. It produces one String result.
        ''' </summary>
        Private onEndUploadArtikliZipDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for UploadArtikliZip. It is created lazily like the other two fields
        ''' of this operation.
        ''' </summary>
        Private onUploadArtikliZipCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for DeleteDocument. Its target reads three Strings in a fixed order.
        ''' </summary>
        Private onBeginDeleteDocumentDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for DeleteDocument. It produces one String result.
        ''' </summary>
        Private onEndDeleteDocumentDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for DeleteDocument. It wraps the base completed args in
        ''' DeleteDocumentCompletedEventArgs.
        ''' </summary>
        Private onDeleteDocumentCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for DownloadDocument. Its target reads Firma, PointerFileName and an
        ''' input-only sMessage.
        ''' </summary>
        Private onBeginDownloadDocumentDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for DownloadDocument. It returns the message first and then the bytes.
        ''' </summary>
        Private onEndDownloadDocumentDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for DownloadDocument. Without a handler, the downloaded bytes are
        ''' discarded.
        ''' </summary>
        Private onDownloadDocumentCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for MoveDocument. Its target unpacks five values, one of them the Boolean
        ''' IsMove.
        ''' </summary>
        Private onBeginMoveDocumentDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for MoveDocument. It returns {message, Boolean}.
        ''' </summary>
        Private onEndMoveDocumentDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for MoveDocument. A handler has to look at both Error and the
        ''' Boolean result.
        ''' </summary>
        Private onMoveDocumentCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for SyncDocuments. Its target reads only Firma.
        ''' </summary>
        Private onBeginSyncDocumentsDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for SyncDocuments. It produces one String result.
        ''' </summary>
        Private onEndSyncDocumentsDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for SyncDocuments, posted once the reply or an error is in.
        ''' </summary>
        Private onSyncDocumentsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for UpdateOpis. Its target reads four Strings whose order is fixed by
        ''' UpdateOpisAsync.
        ''' </summary>
        Private onBeginUpdateOpisDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for UpdateOpis. It produces one String result.
        ''' </summary>
        Private onEndUpdateOpisDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for UpdateOpis. It raises UpdateOpisCompleted when a handler is
        ''' attached.
        ''' </summary>
        Private onUpdateOpisCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for ListByIndexTableByFolder. Its target reads three Strings, the last of
        ''' them the input-only sMessage.
        ''' </summary>
        Private onBeginListByIndexTableByFolderDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for ListByIndexTableByFolder. It returns {message, DataSet}.
        ''' </summary>
        Private onEndListByIndexTableByFolderDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for ListByIndexTableByFolder.
        ''' </summary>
        Private onListByIndexTableByFolderCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for ListByFileSystemByFolder. It has the same three inputs as
        ''' ListByIndexTableByFolder but calls a separate operation.
        ''' </summary>
        Private onBeginListByFileSystemByFolderDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for ListByFileSystemByFolder. It returns {message, DataSet}.
        ''' </summary>
        Private onEndListByFileSystemByFolderDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for ListByFileSystemByFolder. It is set on the first
        ''' ListByFileSystemByFolderAsync call.
        ''' </summary>
        Private onListByFileSystemByFolderCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for GO_DownLoad. Its target unboxes one String and two Date values.
        ''' </summary>
        Private onBeginGO_DownLoadDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for GO_DownLoad. It produces a single String result, with no separate
        ''' message.
        ''' </summary>
        Private onEndGO_DownLoadDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for GO_DownLoad. It raises GO_DownLoadCompleted.
        ''' </summary>
        Private onGO_DownLoadCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for GO_DownLoad_Light. Its target reads four values: FirmaID, two Dates
        ''' and sMessage.
        ''' </summary>
        Private onBeginGO_DownLoad_LightDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for GO_DownLoad_Light. It returns {message, Byte()}.
        ''' </summary>
        Private onEndGO_DownLoad_LightDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for GO_DownLoad_Light.
        ''' </summary>
        Private onGO_DownLoad_LightCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for GO_Upload. Its target reads FirmaID, Filename and the data bytes.
        ''' </summary>
        Private onBeginGO_UploadDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for GO_Upload. It produces one String result.
        ''' </summary>
        Private onEndGO_UploadDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for GO_Upload. Without a handler, the outcome is discarded.
        ''' </summary>
        Private onGO_UploadCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for KvotaHDD. Its target reads a String and two boxed Decimals.
        ''' </summary>
        Private onBeginKvotaHDDDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for KvotaHDD. It returns three results: the two Decimals and then the
        ''' Boolean.
        ''' </summary>
        Private onEndKvotaHDDDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for KvotaHDD. It raises KvotaHDDCompleted.
        ''' </summary>
        Private onKvotaHDDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for Import_Sifrarnik. Its target reads a String, a Short, a DataSet and a
        ''' Boolean.
        ''' </summary>
        Private onBeginImport_SifrarnikDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for Import_Sifrarnik. It produces one String result.
        ''' </summary>
        Private onEndImport_SifrarnikDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for Import_Sifrarnik.
        ''' </summary>
        Private onImport_SifrarnikCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for Import_SifrarnikByte. It has the same slots as Import_Sifrarnik,
        ''' except that index 2 holds a Byte().
        ''' </summary>
        Private onBeginImport_SifrarnikByteDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for Import_SifrarnikByte. It produces one String result.
        ''' </summary>
        Private onEndImport_SifrarnikByteDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for Import_SifrarnikByte.
        ''' </summary>
        Private onImport_SifrarnikByteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for PraznjenjeUserData. Its target reads only Firma.
        ''' </summary>
        Private onBeginPraznjenjeUserDataDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for PraznjenjeUserData. It produces one String result.
        ''' </summary>
        Private onEndPraznjenjeUserDataDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for PraznjenjeUserData. It raises PraznjenjeUserDataCompleted when a
        ''' handler is attached.
        ''' </summary>
        Private onPraznjenjeUserDataCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for GO_DownLoad_Obrazac. Its target reads a String, a Short year and
        ''' sMessage.
        ''' </summary>
        Private onBeginGO_DownLoad_ObrazacDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for GO_DownLoad_Obrazac. It returns {message, Byte()}.
        ''' </summary>
        Private onEndGO_DownLoad_ObrazacDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for GO_DownLoad_Obrazac.
        ''' </summary>
        Private onGO_DownLoad_ObrazacCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for DownloadDocThumbNail. It has the same three inputs as
        ''' DownloadDocument.
        ''' </summary>
        Private onBeginDownloadDocThumbNailDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for DownloadDocThumbNail. It returns {message, Byte()}.
        ''' </summary>
        Private onEndDownloadDocThumbNailDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for DownloadDocThumbNail.
        ''' </summary>
        Private onDownloadDocThumbNailCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for Selmerex_ExportExcelJalvaro. Its target reads FirmaID, two Dates and
        ''' sMessage.
        ''' </summary>
        Private onBeginSelmerex_ExportExcelJalvaroDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for Selmerex_ExportExcelJalvaro. It returns {message, Byte()}.
        ''' </summary>
        Private onEndSelmerex_ExportExcelJalvaroDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for Selmerex_ExportExcelJalvaro.
        ''' </summary>
        Private onSelmerex_ExportExcelJalvaroCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for GO_DownLoad_Prazan. Its target reads an Integer year, where
        ''' GO_DownLoad_Obrazac reads a Short.
        ''' </summary>
        Private onBeginGO_DownLoad_PrazanDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for GO_DownLoad_Prazan. It returns {message, Byte()}.
        ''' </summary>
        Private onEndGO_DownLoad_PrazanDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for GO_DownLoad_Prazan.
        ''' </summary>
        Private onGO_DownLoad_PrazanCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Begin adapter for Import_Sifrarnik_Append. It has the same four slots as
        ''' Import_Sifrarnik but calls a separate operation.
        ''' </summary>
        Private onBeginImport_Sifrarnik_AppendDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' End adapter for Import_Sifrarnik_Append. It produces one String result.
        ''' </summary>
        Private onEndImport_Sifrarnik_AppendDelegate As EndOperationDelegate
        
        ''' <summary>
        ''' Completion callback for Import_Sifrarnik_Append, the last of the delegate triples.
        ''' </summary>
        Private onImport_Sifrarnik_AppendCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reads binding and address from the application configuration. Exactly one client
        ''' endpoint for ICloudDocumentManager must be configured there; none or several make this
        ''' constructor throw InvalidOperationException.
        ''' </summary>
        Public Sub New()
            ' With no name given, the endpoint is chosen by contract type alone. That is why a
            ' second ICloudDocumentManager entry breaks this overload, while the named overloads
            ' are unaffected.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the configured client endpoint with this name. Its contract must be
        ''' ICloudDocumentManager, or construction throws.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The name is matched against the client endpoint entries in configuration. This
            ' constructor sends nothing to the service.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding settings still come from the named configuration entry; only the address is
        ''' replaced. The string is turned into an EndpointAddress here, so a malformed URI throws
        ''' at construction rather than at the first call.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The same configuration entry can back several instances that differ only in this
            ' address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the String overload, but the caller supplies a ready EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The EndpointAddress is used as given, and the address configured for this entry is
            ' ignored.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all. Message size limits, timeouts and security are whatever
        ''' this Binding object carries, and values in the config file do not apply.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Both objects go straight to the base class, and this class keeps no reference of its
            ' own to either.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Raised once for every BackUpDataBaseXMLAsync call, failed ones included, but only if a
        ''' handler is attached when the call completes. Overlapping calls all raise this one event,
        ''' so a distinct userState is the only way to match a result to its call.
        ''' </summary>
        Public Event BackUpDataBaseXMLCompleted As System.EventHandler(Of BackUpDataBaseXMLCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) carries the String reply of BackUpDataBaseCheck. Check Error first, because
        ''' Results is Nothing when the call failed.
        ''' </summary>
        Public Event BackUpDataBaseCheckCompleted As System.EventHandler(Of BackUpDataBaseCheckCompletedEventArgs)
        
        ''' <summary>
        ''' The handler receives the CreateFolderStructure reply as the only result. A distinct
        ''' userState is what separates overlapping calls.
        ''' </summary>
        Public Event CreateFolderStructureCompleted As System.EventHandler(Of CreateFolderStructureCompletedEventArgs)
        
        ''' <summary>
        ''' For ListByFileSystemAsync the results hold two values, the message and the DataSet, in
        ''' that order.
        ''' </summary>
        Public Event ListByFileSystemCompleted As System.EventHandler(Of ListByFileSystemCompletedEventArgs)
        
        ''' <summary>
        ''' As with ListByFileSystemCompleted, the message is at Results(0) and the DataSet at
        ''' Results(1).
        ''' </summary>
        Public Event ListByIndexTableCompleted As System.EventHandler(Of ListByIndexTableCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the String returned by UploadDocument. An upload failure shows up only in
        ''' Error.
        ''' </summary>
        Public Event UploadDocumentCompleted As System.EventHandler(Of UploadDocumentCompletedEventArgs)
        
        ''' <summary>
        ''' Raised for UploadDocument_izServisaAsync calls only, never for UploadDocumentAsync, even
        ''' though both have the same shape.
        ''' </summary>
        Public Event UploadDocument_izServisaCompleted As System.EventHandler(Of UploadDocument_izServisaCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the UploadArtikliZip reply String.
        ''' </summary>
        Public Event UploadArtikliZipCompleted As System.EventHandler(Of UploadArtikliZipCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the DeleteDocument reply. With no handler attached, the reply is lost.
        ''' </summary>
        Public Event DeleteDocumentCompleted As System.EventHandler(Of DeleteDocumentCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the document bytes.
        ''' </summary>
        Public Event DownloadDocumentCompleted As System.EventHandler(Of DownloadDocumentCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the Boolean. A False Boolean arrives with Error
        ''' still Nothing.
        ''' </summary>
        Public Event MoveDocumentCompleted As System.EventHandler(Of MoveDocumentCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the SyncDocuments reply String.
        ''' </summary>
        Public Event SyncDocumentsCompleted As System.EventHandler(Of SyncDocumentsCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the UpdateOpis reply String.
        ''' </summary>
        Public Event UpdateOpisCompleted As System.EventHandler(Of UpdateOpisCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the DataSet for the requested Folder.
        ''' </summary>
        Public Event ListByIndexTableByFolderCompleted As System.EventHandler(Of ListByIndexTableByFolderCompletedEventArgs)
        
        ''' <summary>
        ''' Same two-value layout as ListByIndexTableByFolderCompleted, for the file-system variant.
        ''' </summary>
        Public Event ListByFileSystemByFolderCompleted As System.EventHandler(Of ListByFileSystemByFolderCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the single String that GO_DownLoad returns. There is no message slot.
        ''' </summary>
        Public Event GO_DownLoadCompleted As System.EventHandler(Of GO_DownLoadCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the bytes.
        ''' </summary>
        Public Event GO_DownLoad_LightCompleted As System.EventHandler(Of GO_DownLoad_LightCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the GO_Upload reply String.
        ''' </summary>
        Public Event GO_UploadCompleted As System.EventHandler(Of GO_UploadCompletedEventArgs)
        
        ''' <summary>
        ''' The results for this event hold three values: Iskoristeno, Kvota and the Boolean.
        ''' </summary>
        Public Event KvotaHDDCompleted As System.EventHandler(Of KvotaHDDCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the Import_Sifrarnik reply String.
        ''' </summary>
        Public Event Import_SifrarnikCompleted As System.EventHandler(Of Import_SifrarnikCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the Import_SifrarnikByte reply String.
        ''' </summary>
        Public Event Import_SifrarnikByteCompleted As System.EventHandler(Of Import_SifrarnikByteCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the PraznjenjeUserData reply String.
        ''' </summary>
        Public Event PraznjenjeUserDataCompleted As System.EventHandler(Of PraznjenjeUserDataCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the bytes.
        ''' </summary>
        Public Event GO_DownLoad_ObrazacCompleted As System.EventHandler(Of GO_DownLoad_ObrazacCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the thumbnail bytes.
        ''' </summary>
        Public Event DownloadDocThumbNailCompleted As System.EventHandler(Of DownloadDocThumbNailCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the bytes.
        ''' </summary>
        Public Event Selmerex_ExportExcelJalvaroCompleted As System.EventHandler(Of Selmerex_ExportExcelJalvaroCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the bytes.
        ''' </summary>
        Public Event GO_DownLoad_PrazanCompleted As System.EventHandler(Of GO_DownLoad_PrazanCompletedEventArgs)
        
        ''' <summary>
        ''' Results(0) is the Import_Sifrarnik_Append reply String.
        ''' </summary>
        Public Event Import_Sifrarnik_AppendCompleted As System.EventHandler(Of Import_Sifrarnik_AppendCompletedEventArgs)
        
        ''' <summary>
        ''' Blocks the calling thread until the reply arrives or the binding's send timeout elapses;
        ''' on the UI thread the form stops repainting meanwhile. Service faults and communication
        ''' errors are thrown here as exceptions.
        ''' </summary>
        Function BackUpDataBaseXML(ByVal Firma As String, ByVal FirmaNaziv As String) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BackUpDataBaseXML
            ' Both Strings pass to the channel unchanged. Nothing is checked here, so a Nothing
            ' value reaches the service as given.
            Return MyBase.Channel.BackUpDataBaseXML(Firma, FirmaNaziv)
        End Function
        
        ''' <summary>
        ''' EndBackUpDataBaseXML must be given the IAsyncResult returned here. Failures during the
        ''' exchange are thrown from EndBackUpDataBaseXML. The callback runs on a thread chosen by
        ''' the channel, which need not be the UI thread.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginBackUpDataBaseXML(ByVal Firma As String, ByVal FirmaNaziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginBackUpDataBaseXML
            ' The callback and asyncState go to the channel untouched, and asyncState comes back
            ' as the IAsyncResult's AsyncState.
            Return MyBase.Channel.BeginBackUpDataBaseXML(Firma, FirmaNaziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pass only the result of BeginBackUpDataBaseXML, and only once. Any fault or
        ''' communication error from the call is rethrown here rather than reported through a return
        ''' value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndBackUpDataBaseXML(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndBackUpDataBaseXML
            ' If the exchange is still running, this blocks the caller until it finishes.
            Return MyBase.Channel.EndBackUpDataBaseXML(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built in BackUpDataBaseXMLAsync by position: index 0 is Firma and
        ''' index 1 is FirmaNaziv. Both are Strings, so a swap on either side compiles and runs,
        ''' silently sending each value in the other's place.
        ''' </summary>
        Private Function OnBeginBackUpDataBaseXML(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' inValues is a fresh array built by BackUpDataBaseXMLAsync for this one call and
            ' shared with no other call.
            Dim FirmaNaziv As String = CType(inValues(1),String)
            ' The callback and asyncState here belong to InvokeAsync, not to user code. They route
            ' completion back into OnEndBackUpDataBaseXML.
            Return Me.BeginBackUpDataBaseXML(Firma, FirmaNaziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String result as Results(0) for the completed event args.
        ''' </summary>
        Private Function OnEndBackUpDataBaseXML(ByVal result As System.IAsyncResult) As Object()
            ' There is no Try block. An exception from EndBackUpDataBaseXML leaves this method,
            ' and InvokeAsync records it as the call's error.
            Dim retVal As String = Me.EndBackUpDataBaseXML(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' state is typed Object because SendOrPostCallback fixes that signature. The cast inside
        ''' is the only way back to the completed args.
        ''' </summary>
        Private Sub OnBackUpDataBaseXMLCompleted(ByVal state As Object)
            ' The event's backing field is tested directly. With no handler attached, the result
            ' and any exception carried in e.Error are dropped without a trace. Attach the handler
            ' before calling BackUpDataBaseXMLAsync.
            If (Not (Me.BackUpDataBaseXMLCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs that ClientBase built after running
                ' the end delegate. When OnEndBackUpDataBaseXML threw, e.Error holds that
                ' exception and e.Results is Nothing.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' A new args object is built for each completed call. e.UserState is whatever was
                ' given to BackUpDataBaseXMLAsync, or Nothing from the shorter overload.
                RaiseEvent BackUpDataBaseXMLCompleted(Me, New BackUpDataBaseXMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, which leaves a handler unable to tell overlapping
        ''' BackUpDataBaseXML calls apart.
        ''' </summary>
        Public Overloads Sub BackUpDataBaseXMLAsync(ByVal Firma As String, ByVal FirmaNaziv As String)
            ' Forwards to the longer overload, so both forms share one code path and one set of
            ' cached delegates.
            Me.BackUpDataBaseXMLAsync(Firma, FirmaNaziv, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request has been started. Success or failure is reported only
        ''' through BackUpDataBaseXMLCompleted.
        ''' </summary>
        Public Overloads Sub BackUpDataBaseXMLAsync(ByVal Firma As String, ByVal FirmaNaziv As String, ByVal userState As Object)
            ' The three delegates are created on the first call and then reused for the life of
            ' this client instance, so later calls allocate none.
            If (Me.onBeginBackUpDataBaseXMLDelegate Is Nothing) Then
                Me.onBeginBackUpDataBaseXMLDelegate = AddressOf Me.OnBeginBackUpDataBaseXML
            End If
            ' Two threads making their first calls at once may both assign these fields. Both
            ' delegates target the same method, so whichever assignment lands last behaves the
            ' same.
            If (Me.onEndBackUpDataBaseXMLDelegate Is Nothing) Then
                Me.onEndBackUpDataBaseXMLDelegate = AddressOf Me.OnEndBackUpDataBaseXML
            End If
            If (Me.onBackUpDataBaseXMLCompletedDelegate Is Nothing) Then
                Me.onBackUpDataBaseXMLCompletedDelegate = AddressOf Me.OnBackUpDataBaseXMLCompleted
            End If
            ' InvokeAsync captures the caller's SynchronizationContext through
            ' AsyncOperationManager. A call made on the Windows Forms UI thread therefore raises
            ' BackUpDataBaseXMLCompleted back on that thread. A call from a worker thread with no
            ' context raises it on a thread-pool thread, where handlers must marshal before
            ' touching controls. The array order here must match the indexes read in
            ' OnBeginBackUpDataBaseXML.
            MyBase.InvokeAsync(Me.onBeginBackUpDataBaseXMLDelegate, New Object() {Firma, FirmaNaziv}, Me.onEndBackUpDataBaseXMLDelegate, Me.onBackUpDataBaseXMLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form. The calling thread waits for the BackUpDataBaseCheck reply, and a fault
        ''' or timeout is thrown here.
        ''' </summary>
        Function BackUpDataBaseCheck(ByVal Firma As String) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BackUpDataBaseCheck
            ' Firma reaches the channel unchanged, because this class adds no validation of its
            ' own.
            Return MyBase.Channel.BackUpDataBaseCheck(Firma)
        End Function
        
        ''' <summary>
        ''' Starts BackUpDataBaseCheck without waiting. Pass each IAsyncResult returned here once to
        ''' EndBackUpDataBaseCheck, which is where any failure appears.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginBackUpDataBaseCheck(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginBackUpDataBaseCheck
            ' asyncState comes back unchanged as the AsyncState of the returned IAsyncResult.
            Return MyBase.Channel.BeginBackUpDataBaseCheck(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a BackUpDataBaseCheck begun with BeginBackUpDataBaseCheck and returns its
        ''' String reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndBackUpDataBaseCheck(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndBackUpDataBaseCheck
            ' If the exchange has not finished, this blocks until it does.
            Return MyBase.Channel.EndBackUpDataBaseCheck(result)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls with the array built in BackUpDataBaseCheckAsync.
        ''' </summary>
        Private Function OnBeginBackUpDataBaseCheck(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the only slot, because that array holds exactly one value.
            Dim Firma As String = CType(inValues(0),String)
            ' InvokeAsync's callback and state lead completion into OnEndBackUpDataBaseCheck.
            Return Me.BeginBackUpDataBaseCheck(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs after the channel reports completion. The array it returns becomes Results of the
        ''' completed args.
        ''' </summary>
        Private Function OnEndBackUpDataBaseCheck(ByVal result As System.IAsyncResult) As Object()
            ' A fault thrown by EndBackUpDataBaseCheck leaves this method and is delivered as
            ' Error of BackUpDataBaseCheckCompleted.
            Dim retVal As String = Me.EndBackUpDataBaseCheck(result)
            ' Results(0) is the String, and there are no outputs to place before it.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Target of the SendOrPostCallback. It runs in the context captured when
        ''' BackUpDataBaseCheckAsync was called.
        ''' </summary>
        Private Sub OnBackUpDataBaseCheckCompleted(ByVal state As Object)
            ' Reads the event's backing field. With no handler, the args are never built and the
            ' outcome, error included, is lost.
            If (Not (Me.BackUpDataBaseCheckCompletedEvent) Is Nothing) Then
                ' state arrives as the base class's InvokeAsyncCompletedEventArgs, built around
                ' the Results or Error of this call.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the
                ' operation's own args type, and this client is the sender.
                RaiseEvent BackUpDataBaseCheckCompleted(Me, New BackUpDataBaseCheckCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shorter overload. Nothing is passed as userState, so a handler cannot tell overlapping
        ''' calls apart.
        ''' </summary>
        Public Overloads Sub BackUpDataBaseCheckAsync(ByVal Firma As String)
            Me.BackUpDataBaseCheckAsync(Firma, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The reply, or the error, comes only through
        ''' BackUpDataBaseCheckCompleted.
        ''' </summary>
        Public Overloads Sub BackUpDataBaseCheckAsync(ByVal Firma As String, ByVal userState As Object)
            ' Each delegate field is filled only while it is still Nothing, and later calls reuse
            ' them.
            If (Me.onBeginBackUpDataBaseCheckDelegate Is Nothing) Then
                Me.onBeginBackUpDataBaseCheckDelegate = AddressOf Me.OnBeginBackUpDataBaseCheck
            End If
            If (Me.onEndBackUpDataBaseCheckDelegate Is Nothing) Then
                Me.onEndBackUpDataBaseCheckDelegate = AddressOf Me.OnEndBackUpDataBaseCheck
            End If
            If (Me.onBackUpDataBaseCheckCompletedDelegate Is Nothing) Then
                Me.onBackUpDataBaseCheckCompletedDelegate = AddressOf Me.OnBackUpDataBaseCheckCompleted
            End If
            ' {Firma} is the one-element array that OnBeginBackUpDataBaseCheck reads at index 0.
            MyBase.InvokeAsync(Me.onBeginBackUpDataBaseCheckDelegate, New Object() {Firma}, Me.onEndBackUpDataBaseCheckDelegate, Me.onBackUpDataBaseCheckCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call to CreateFolderStructure with Firma as its only argument. The String reply
        ''' is returned without being examined.
        ''' </summary>
        Function CreateFolderStructure(ByVal Firma As String) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.CreateFolderStructure
            ' Faults and communication errors from the channel reach the caller as exceptions.
            Return MyBase.Channel.CreateFolderStructure(Firma)
        End Function
        
        ''' <summary>
        ''' Starts CreateFolderStructure and returns the IAsyncResult that EndCreateFolderStructure
        ''' will need later.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginCreateFolderStructure(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginCreateFolderStructure
            ' The callback may run on a channel thread, either before or after this method
            ' returns.
            Return MyBase.Channel.BeginCreateFolderStructure(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a CreateFolderStructure call. Any failure during the exchange is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndCreateFolderStructure(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndCreateFolderStructure
            Return MyBase.Channel.EndCreateFolderStructure(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the argument array built by CreateFolderStructureAsync.
        ''' </summary>
        Private Function OnBeginCreateFolderStructure(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType from Object goes through the Visual Basic runtime conversion, so a boxed
            ' number here would become its text instead of raising an error.
            Dim Firma As String = CType(inValues(0),String)
            ' Passes InvokeAsync's own callback and state, which lead back to
            ' OnEndCreateFolderStructure.
            Return Me.BeginCreateFolderStructure(Firma, callback, asyncState)
        End Function
        
        Private Function OnEndCreateFolderStructure(ByVal result As System.IAsyncResult) As Object()
            ' An exception here is caught by InvokeAsync and appears as Error of
            ' CreateFolderStructureCompleted.
            Dim retVal As String = Me.EndCreateFolderStructure(result)
            ' Single result, so handlers find the reply at Results(0).
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Posted through the AsyncOperation that InvokeAsync created when
        ''' CreateFolderStructureAsync was called.
        ''' </summary>
        Private Sub OnCreateFolderStructureCompleted(ByVal state As Object)
            ' If no handler is attached, the args are never built and the outcome is discarded.
            If (Not (Me.CreateFolderStructureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' A fresh CreateFolderStructureCompletedEventArgs is built for this one
                ' completion.
                RaiseEvent CreateFolderStructureCompleted(Me, New CreateFolderStructureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing here. Use the other overload to tag overlapping calls.
        ''' </summary>
        Public Overloads Sub CreateFolderStructureAsync(ByVal Firma As String)
            Me.CreateFolderStructureAsync(Firma, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts CreateFolderStructure and returns without waiting for the reply.
        ''' </summary>
        Public Overloads Sub CreateFolderStructureAsync(ByVal Firma As String, ByVal userState As Object)
            ' One-time setup of the three delegates for this operation, which are kept for the
            ' life of the client.
            If (Me.onBeginCreateFolderStructureDelegate Is Nothing) Then
                Me.onBeginCreateFolderStructureDelegate = AddressOf Me.OnBeginCreateFolderStructure
            End If
            If (Me.onEndCreateFolderStructureDelegate Is Nothing) Then
                Me.onEndCreateFolderStructureDelegate = AddressOf Me.OnEndCreateFolderStructure
            End If
            If (Me.onCreateFolderStructureCompletedDelegate Is Nothing) Then
                Me.onCreateFolderStructureCompletedDelegate = AddressOf Me.OnCreateFolderStructureCompleted
            End If
            ' The array holds only Firma, matching the single read in
            ' OnBeginCreateFolderStructure.
            MyBase.InvokeAsync(Me.onBeginCreateFolderStructureDelegate, New Object() {Firma}, Me.onEndCreateFolderStructureDelegate, Me.onCreateFolderStructureCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef: when the call returns, the caller's variable holds the service's
        ''' message. The DataSet and the message are both handed back without being examined here.
        ''' </summary>
        Function ListByFileSystem(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.ListByFileSystem
            Return MyBase.Channel.ListByFileSystem(Firma, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage here is only sent. Begin returns before any reply, so the service's message
        ''' arrives through EndListByFileSystem's ByRef parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginListByFileSystem(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginListByFileSystem
            Return MyBase.Channel.BeginListByFileSystem(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Overwrites the variable passed as sMessage with the reply's message, whatever it held
        ''' before.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndListByFileSystem(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndListByFileSystem
            Return MyBase.Channel.EndListByFileSystem(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter that InvokeAsync calls with the two-element array from ListByFileSystemAsync.
        ''' </summary>
        Private Function OnBeginListByFileSystem(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is Firma. Index 1, read next, is the caller's input-only sMessage.
            Dim Firma As String = CType(inValues(0),String)
            ' This local copy is handed ByRef to BeginListByFileSystem, but Begin returns before
            ' any reply, so nothing useful comes back through it. The reply message is read in
            ' OnEndListByFileSystem.
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginListByFileSystem(Firma, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndListByFileSystem(ByVal result As System.IAsyncResult) As Object()
            ' sMessage is only a placeholder here. GetDefaultValueForInitialization(Of String)
            ' gives Nothing, and EndListByFileSystem overwrites it through its ByRef parameter. So
            ' the value the caller passed to ListByFileSystemAsync never comes back; only the
            ' service's message does.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndListByFileSystem(sMessage, result)
            ' The order is fixed: out value first, return value second. Results(0) is the message
            ' and Results(1) the DataSet. Whatever reads the completed results by position relies
            ' on this, so swapping the two hands a String to code that expects a DataSet.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Posted to the captured context once the DataSet and message are packed, or once an error
        ''' has been recorded.
        ''' </summary>
        Private Sub OnListByFileSystemCompleted(ByVal state As Object)
            ' Checks for a handler first. Without one, the DataSet and message are dropped.
            If (Not (Me.ListByFileSystemCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' The args receive the two-element Results unchanged, so the positions set in
                ' OnEndListByFileSystem reach the handler as they are.
                RaiseEvent ListByFileSystemCompleted(Me, New ListByFileSystemCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is sent as an input only. The message the service returns is at Results(0) of
        ''' the completed event, and the DataSet is at Results(1).
        ''' </summary>
        Public Overloads Sub ListByFileSystemAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.ListByFileSystemAsync(Firma, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub ListByFileSystemAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            ' Lazy creation of the three ListByFileSystem delegates, which later calls reuse.
            If (Me.onBeginListByFileSystemDelegate Is Nothing) Then
                Me.onBeginListByFileSystemDelegate = AddressOf Me.OnBeginListByFileSystem
            End If
            If (Me.onEndListByFileSystemDelegate Is Nothing) Then
                Me.onEndListByFileSystemDelegate = AddressOf Me.OnEndListByFileSystem
            End If
            If (Me.onListByFileSystemCompletedDelegate Is Nothing) Then
                Me.onListByFileSystemCompletedDelegate = AddressOf Me.OnListByFileSystemCompleted
            End If
            ' Firma goes at index 0 and sMessage at index 1, matching OnBeginListByFileSystem.
            MyBase.InvokeAsync(Me.onBeginListByFileSystemDelegate, New Object() {Firma, sMessage}, Me.onEndListByFileSystemDelegate, Me.onListByFileSystemCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as ListByFileSystem: a DataSet is returned and the service's message is
        ''' written into sMessage. The two are separate service operations even though their
        ''' signatures match.
        ''' </summary>
        Function ListByIndexTable(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.ListByIndexTable
            Return MyBase.Channel.ListByIndexTable(Firma, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginListByIndexTable(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginListByIndexTable
            ' sMessage is only sent here. The reply's message is written later by
            ' EndListByIndexTable.
            Return MyBase.Channel.BeginListByIndexTable(Firma, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndListByIndexTable(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndListByIndexTable
            ' Overwrites the caller's sMessage variable with the reply message and returns the
            ' DataSet. Failures are thrown here.
            Return MyBase.Channel.EndListByIndexTable(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array from ListByIndexTableAsync: Firma at 0 and sMessage at 1.
        ''' </summary>
        Private Function OnBeginListByIndexTable(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' This local is passed ByRef to Begin, but the updated message appears only later,
            ' through EndListByIndexTable.
            Dim sMessage As String = CType(inValues(1),String)
            ' InvokeAsync's callback and state route completion to OnEndListByIndexTable.
            Return Me.BeginListByIndexTable(Firma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the Results array for ListByIndexTableCompleted from the End call's output value
        ''' and return value.
        ''' </summary>
        Private Function OnEndListByIndexTable(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' Same placeholder pattern as in OnEndListByFileSystem. The String passed in is
            ' overwritten through ByRef; Results(0) is the message and Results(1) the DataSet.
            Dim retVal As System.Data.DataSet = Me.EndListByIndexTable(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured when ListByIndexTableAsync was called.
        ''' </summary>
        Private Sub OnListByIndexTableCompleted(ByVal state As Object)
            ' Without a handler, the DataSet and message are discarded.
            If (Not (Me.ListByIndexTableCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Passes the two-element Results straight into ListByIndexTableCompletedEventArgs.
                RaiseEvent ListByIndexTableCompleted(Me, New ListByIndexTableCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is input only, and userState is Nothing.
        ''' </summary>
        Public Overloads Sub ListByIndexTableAsync(ByVal Firma As String, ByVal sMessage As String)
            Me.ListByIndexTableAsync(Firma, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts ListByIndexTable and returns at once. The message arrives at Results(0) and the
        ''' DataSet at Results(1).
        ''' </summary>
        Public Overloads Sub ListByIndexTableAsync(ByVal Firma As String, ByVal sMessage As String, ByVal userState As Object)
            ' The delegates are created on first use and then kept.
            If (Me.onBeginListByIndexTableDelegate Is Nothing) Then
                Me.onBeginListByIndexTableDelegate = AddressOf Me.OnBeginListByIndexTable
            End If
            If (Me.onEndListByIndexTableDelegate Is Nothing) Then
                Me.onEndListByIndexTableDelegate = AddressOf Me.OnEndListByIndexTable
            End If
            If (Me.onListByIndexTableCompletedDelegate Is Nothing) Then
                Me.onListByIndexTableCompletedDelegate = AddressOf Me.OnListByIndexTableCompleted
            End If
            ' Firma goes at index 0 and sMessage at index 1, as OnBeginListByIndexTable expects.
            MyBase.InvokeAsync(Me.onBeginListByIndexTableDelegate, New Object() {Firma, sMessage}, Me.onEndListByIndexTableDelegate, Me.onListByIndexTableCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Doc travels whole inside one message, so its length is bounded by the binding's maximum
        ''' message size; nothing here splits it. The String returned is the service's reply and is
        ''' not examined here.
        ''' </summary>
        Function UploadDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.UploadDocument
            ' This code makes no copy of the caller's Doc array. Keep it unchanged until the call
            ' returns.
            Return MyBase.Channel.UploadDocument(Firma, SubFolder, FileName, Opis, Doc)
        End Function
        
        ''' <summary>
        ''' Starts an UploadDocument. Doc is referenced, not copied here, so leave its contents
        ''' alone until EndUploadDocument has returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUploadDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginUploadDocument
            ' All five values and the two asynchronous arguments go to the channel in the
            ' contract's parameter order.
            Return MyBase.Channel.BeginUploadDocument(Firma, SubFolder, FileName, Opis, Doc, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the upload and returns the service's String reply. Errors during the exchange
        ''' are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUploadDocument(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndUploadDocument
            Return MyBase.Channel.EndUploadDocument(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 4 follow the array built in UploadDocumentAsync: Firma, SubFolder,
        ''' FileName, Opis, Doc. The four Strings can be reordered on one side without any error,
        ''' which sends each into the wrong parameter. A String landing at index 4 fails the cast to
        ''' Byte() at runtime.
        ''' </summary>
        Private Function OnBeginUploadDocument(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim SubFolder As String = CType(inValues(1),String)
            Dim FileName As String = CType(inValues(2),String)
            Dim Opis As String = CType(inValues(3),String)
            ' CType to Byte() is a plain reference cast. Nothing passes it unchanged and reaches
            ' BeginUploadDocument as Nothing.
            Dim Doc() As Byte = CType(inValues(4),Byte())
            ' Uses InvokeAsync's callback and state, so completion flows to OnEndUploadDocument.
            Return Me.BeginUploadDocument(Firma, SubFolder, FileName, Opis, Doc, callback, asyncState)
        End Function
        
        Private Function OnEndUploadDocument(ByVal result As System.IAsyncResult) As Object()
            ' A fault from the upload leaves here and is reported as Error of
            ' UploadDocumentCompleted.
            Dim retVal As String = Me.EndUploadDocument(result)
            ' Results(0) holds the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by UploadDocumentAsync.
        ''' </summary>
        Private Sub OnUploadDocumentCompleted(ByVal state As Object)
            ' If no handler is attached, the upload's outcome, including any error, is discarded.
            If (Not (Me.UploadDocumentCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Builds fresh args for this completion, carrying the caller's userState.
                RaiseEvent UploadDocumentCompleted(Me, New UploadDocumentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so overlapping uploads share the event with no way to tell
        ''' which one finished.
        ''' </summary>
        Public Overloads Sub UploadDocumentAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte)
            Me.UploadDocumentAsync(Firma, SubFolder, FileName, Opis, Doc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the upload has started. Doc goes into the argument array as the
        ''' caller's own object, so leave it unchanged until UploadDocumentCompleted fires.
        ''' </summary>
        Public Overloads Sub UploadDocumentAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte, ByVal userState As Object)
            ' The three delegates are created once and kept.
            If (Me.onBeginUploadDocumentDelegate Is Nothing) Then
                Me.onBeginUploadDocumentDelegate = AddressOf Me.OnBeginUploadDocument
            End If
            If (Me.onEndUploadDocumentDelegate Is Nothing) Then
                Me.onEndUploadDocumentDelegate = AddressOf Me.OnEndUploadDocument
            End If
            If (Me.onUploadDocumentCompletedDelegate Is Nothing) Then
                Me.onUploadDocumentCompletedDelegate = AddressOf Me.OnUploadDocumentCompleted
            End If
            ' Doc is placed in the argument array after the four Strings, in the order
            ' OnBeginUploadDocument reads them.
            MyBase.InvokeAsync(Me.onBeginUploadDocumentDelegate, New Object() {Firma, SubFolder, FileName, Opis, Doc}, Me.onEndUploadDocumentDelegate, Me.onUploadDocumentCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameters and return type as UploadDocument, but a separate service operation.
        ''' Matching signatures do not make the two interchangeable.
        ''' </summary>
        Function UploadDocument_izServisa(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.UploadDocument_izServisa
            ' Goes to a different channel operation than UploadDocument, with the same five
            ' values.
            Return MyBase.Channel.UploadDocument_izServisa(Firma, SubFolder, FileName, Opis, Doc)
        End Function
        
        ''' <summary>
        ''' Begins UploadDocument_izServisa. Pass the IAsyncResult only to
        ''' EndUploadDocument_izServisa.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUploadDocument_izServisa(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginUploadDocument_izServisa
            Return MyBase.Channel.BeginUploadDocument_izServisa(Firma, SubFolder, FileName, Opis, Doc, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply. Faults during the exchange are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUploadDocument_izServisa(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndUploadDocument_izServisa
            Return MyBase.Channel.EndUploadDocument_izServisa(result)
        End Function
        
        ''' <summary>
        ''' Reads the five slots in the same order as OnBeginUploadDocument.
        ''' </summary>
        Private Function OnBeginUploadDocument_izServisa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim SubFolder As String = CType(inValues(1),String)
            Dim FileName As String = CType(inValues(2),String)
            Dim Opis As String = CType(inValues(3),String)
            ' A plain reference cast, so only a Byte() or Nothing gets through without an
            ' InvalidCastException.
            Dim Doc() As Byte = CType(inValues(4),Byte())
            ' Completion is routed to OnEndUploadDocument_izServisa through InvokeAsync's
            ' callback.
            Return Me.BeginUploadDocument_izServisa(Firma, SubFolder, FileName, Opis, Doc, callback, asyncState)
        End Function
        
        Private Function OnEndUploadDocument_izServisa(ByVal result As System.IAsyncResult) As Object()
            ' An exception propagates to InvokeAsync and becomes the event's Error.
            Dim retVal As String = Me.EndUploadDocument_izServisa(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised in the context captured at UploadDocument_izServisaAsync.
        ''' </summary>
        Private Sub OnUploadDocument_izServisaCompleted(ByVal state As Object)
            ' The completion is dropped when no handler is attached.
            If (Not (Me.UploadDocument_izServisaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' UserState passes through unchanged, so the caller can match this result to its
                ' call.
                RaiseEvent UploadDocument_izServisaCompleted(Me, New UploadDocument_izServisaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub UploadDocument_izServisaAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte)
            Me.UploadDocument_izServisaAsync(Firma, SubFolder, FileName, Opis, Doc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without waiting for the reply.
        ''' </summary>
        Public Overloads Sub UploadDocument_izServisaAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte, ByVal userState As Object)
            ' Lazy, one-time setup of the delegates for this operation.
            If (Me.onBeginUploadDocument_izServisaDelegate Is Nothing) Then
                Me.onBeginUploadDocument_izServisaDelegate = AddressOf Me.OnBeginUploadDocument_izServisa
            End If
            If (Me.onEndUploadDocument_izServisaDelegate Is Nothing) Then
                Me.onEndUploadDocument_izServisaDelegate = AddressOf Me.OnEndUploadDocument_izServisa
            End If
            If (Me.onUploadDocument_izServisaCompletedDelegate Is Nothing) Then
                Me.onUploadDocument_izServisaCompletedDelegate = AddressOf Me.OnUploadDocument_izServisaCompleted
            End If
            ' The order Firma, SubFolder, FileName, Opis, Doc must match
            ' OnBeginUploadDocument_izServisa.
            MyBase.InvokeAsync(Me.onBeginUploadDocument_izServisaDelegate, New Object() {Firma, SubFolder, FileName, Opis, Doc}, Me.onEndUploadDocument_izServisaDelegate, Me.onUploadDocument_izServisaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes FirmaID where the document operations take Firma. Both values are passed to the
        ''' service exactly as given, and Doc is sent whole in one message.
        ''' </summary>
        Function UploadArtikliZip(ByVal FirmaID As String, ByVal Doc() As Byte) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.UploadArtikliZip
            ' Both values go to the channel unchanged. No size check on Doc happens here.
            Return MyBase.Channel.UploadArtikliZip(FirmaID, Doc)
        End Function
        
        ''' <summary>
        ''' Begins UploadArtikliZip. Pass the returned IAsyncResult once to EndUploadArtikliZip.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUploadArtikliZip(ByVal FirmaID As String, ByVal Doc() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginUploadArtikliZip
            Return MyBase.Channel.BeginUploadArtikliZip(FirmaID, Doc, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply and throws any fault from the exchange.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUploadArtikliZip(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndUploadArtikliZip
            Return MyBase.Channel.EndUploadArtikliZip(result)
        End Function
        
        ''' <summary>
        ''' Adapter for InvokeAsync, working on a two-element array.
        ''' </summary>
        Private Function OnBeginUploadArtikliZip(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The conversion to String goes through the runtime, so a boxed number in this slot
            ' would arrive as its text.
            Dim FirmaID As String = CType(inValues(0),String)
            ' Index 0 is FirmaID and index 1 the Byte(), as built in UploadArtikliZipAsync.
            Dim Doc() As Byte = CType(inValues(1),Byte())
            ' Completion continues in OnEndUploadArtikliZip.
            Return Me.BeginUploadArtikliZip(FirmaID, Doc, callback, asyncState)
        End Function
        
        Private Function OnEndUploadArtikliZip(ByVal result As System.IAsyncResult) As Object()
            ' An exception propagates to InvokeAsync, which reports it as Error.
            Dim retVal As String = Me.EndUploadArtikliZip(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Posted back through the context captured by UploadArtikliZipAsync.
        ''' </summary>
        Private Sub OnUploadArtikliZipCompleted(ByVal state As Object)
            ' With no handler, no args are built and the reply is discarded.
            If (Not (Me.UploadArtikliZipCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' The caller's userState travels into the event args unchanged.
                RaiseEvent UploadArtikliZipCompleted(Me, New UploadArtikliZipCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub UploadArtikliZipAsync(ByVal FirmaID As String, ByVal Doc() As Byte)
            Me.UploadArtikliZipAsync(FirmaID, Doc, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the upload and returns immediately. Doc is placed in the array as it is.
        ''' </summary>
        Public Overloads Sub UploadArtikliZipAsync(ByVal FirmaID As String, ByVal Doc() As Byte, ByVal userState As Object)
            ' The delegates are created once per client.
            If (Me.onBeginUploadArtikliZipDelegate Is Nothing) Then
                Me.onBeginUploadArtikliZipDelegate = AddressOf Me.OnBeginUploadArtikliZip
            End If
            If (Me.onEndUploadArtikliZipDelegate Is Nothing) Then
                Me.onEndUploadArtikliZipDelegate = AddressOf Me.OnEndUploadArtikliZip
            End If
            If (Me.onUploadArtikliZipCompletedDelegate Is Nothing) Then
                Me.onUploadArtikliZipCompletedDelegate = AddressOf Me.OnUploadArtikliZipCompleted
            End If
            ' {FirmaID, Doc}, in the order OnBeginUploadArtikliZip reads them.
            MyBase.InvokeAsync(Me.onBeginUploadArtikliZipDelegate, New Object() {FirmaID, Doc}, Me.onEndUploadArtikliZipDelegate, Me.onUploadArtikliZipCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Addresses the document by Firma, SubFolder and FileName, while DownloadDocument and
        ''' MoveDocument take a PointerFileName. Nothing here converts between the two forms. The
        ''' String reply is returned as is.
        ''' </summary>
        Function DeleteDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.DeleteDocument
            ' The three Strings are not checked locally. The service's reply comes back as it is.
            Return MyBase.Channel.DeleteDocument(Firma, SubFolder, FileName)
        End Function
        
        ''' <summary>
        ''' Starts DeleteDocument. Pass the IAsyncResult once to EndDeleteDocument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginDeleteDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginDeleteDocument
            Return MyBase.Channel.BeginDeleteDocument(Firma, SubFolder, FileName, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the delete and returns the reply String. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndDeleteDocument(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndDeleteDocument
            Return MyBase.Channel.EndDeleteDocument(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 2 are Firma, SubFolder and FileName, all Strings. The order in
        ''' DeleteDocumentAsync must match exactly, or the wrong name is sent.
        ''' </summary>
        Private Function OnBeginDeleteDocument(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim SubFolder As String = CType(inValues(1),String)
            ' The runtime conversion to String would turn a misplaced non-String value into text
            ' instead of failing, so ordering mistakes raise no error.
            Dim FileName As String = CType(inValues(2),String)
            ' Completion goes through InvokeAsync's callback to OnEndDeleteDocument.
            Return Me.BeginDeleteDocument(Firma, SubFolder, FileName, callback, asyncState)
        End Function
        
        Private Function OnEndDeleteDocument(ByVal result As System.IAsyncResult) As Object()
            ' Faults propagate to InvokeAsync and become Error.
            Dim retVal As String = Me.EndDeleteDocument(result)
            ' The single reply is at Results(0).
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by DeleteDocumentAsync.
        ''' </summary>
        Private Sub OnDeleteDocumentCompleted(ByVal state As Object)
            ' The completion is discarded when no handler is attached.
            If (Not (Me.DeleteDocumentCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' A new DeleteDocumentCompletedEventArgs is created for each completion.
                RaiseEvent DeleteDocumentCompleted(Me, New DeleteDocumentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub DeleteDocumentAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String)
            Me.DeleteDocumentAsync(Firma, SubFolder, FileName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete and returns without waiting.
        ''' </summary>
        Public Overloads Sub DeleteDocumentAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal userState As Object)
            ' One-time delegate setup for DeleteDocument.
            If (Me.onBeginDeleteDocumentDelegate Is Nothing) Then
                Me.onBeginDeleteDocumentDelegate = AddressOf Me.OnBeginDeleteDocument
            End If
            If (Me.onEndDeleteDocumentDelegate Is Nothing) Then
                Me.onEndDeleteDocumentDelegate = AddressOf Me.OnEndDeleteDocument
            End If
            If (Me.onDeleteDocumentCompletedDelegate Is Nothing) Then
                Me.onDeleteDocumentCompletedDelegate = AddressOf Me.OnDeleteDocumentCompleted
            End If
            ' Three Strings, in the order OnBeginDeleteDocument reads them.
            MyBase.InvokeAsync(Me.onBeginDeleteDocumentDelegate, New Object() {Firma, SubFolder, FileName}, Me.onEndDeleteDocumentDelegate, Me.onDeleteDocumentCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef and is overwritten with the service's message when the call returns.
        ''' Look at the message as well as the bytes, because this code interprets neither.
        ''' </summary>
        Function DownloadDocument(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.DownloadDocument
            ' The channel writes the reply message back into the caller's sMessage variable before
            ' this returns.
            Return MyBase.Channel.DownloadDocument(Firma, PointerFileName, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin returns before the reply, so sMessage here is only sent. The reply message comes
        ''' through EndDownloadDocument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginDownloadDocument(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginDownloadDocument
            ' The callback and asyncState are handed to the channel unchanged.
            Return MyBase.Channel.BeginDownloadDocument(Firma, PointerFileName, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes DownloadDocument. It returns the bytes and overwrites the sMessage variable
        ''' passed here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndDownloadDocument(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndDownloadDocument
            ' Faults from the exchange are thrown here rather than reported through sMessage.
            Return MyBase.Channel.EndDownloadDocument(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the three-element array from DownloadDocumentAsync.
        ''' </summary>
        Private Function OnBeginDownloadDocument(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' PointerFileName is at index 1, before the input-only sMessage at index 2.
            Dim PointerFileName As String = CType(inValues(1),String)
            ' Passed ByRef to BeginDownloadDocument, but the reply message is read only in
            ' OnEndDownloadDocument.
            Dim sMessage As String = CType(inValues(2),String)
            ' Completion flows to OnEndDownloadDocument through InvokeAsync's callback.
            Return Me.BeginDownloadDocument(Firma, PointerFileName, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the two-element Results for DownloadDocumentCompleted.
        ''' </summary>
        Private Function OnEndDownloadDocument(ByVal result As System.IAsyncResult) As Object()
            ' A placeholder that EndDownloadDocument overwrites. It starts as Nothing.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' Throws on a fault. InvokeAsync reports that as Error, and no Results are built.
            Dim retVal() As Byte = Me.EndDownloadDocument(sMessage, result)
            ' Results(0) is the message and Results(1) the document bytes.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Posted in the context captured by DownloadDocumentAsync.
        ''' </summary>
        Private Sub OnDownloadDocumentCompleted(ByVal state As Object)
            ' Without a handler, the downloaded bytes are dropped.
            If (Not (Me.DownloadDocumentCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' The message and bytes go into the args in the order OnEndDownloadDocument set.
                RaiseEvent DownloadDocumentCompleted(Me, New DownloadDocumentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is an input only here. The service's message is at Results(0) of the completed
        ''' event and the bytes are at Results(1).
        ''' </summary>
        Public Overloads Sub DownloadDocumentAsync(ByVal Firma As String, ByVal PointerFileName As String, ByVal sMessage As String)
            ' userState is Nothing.
            Me.DownloadDocumentAsync(Firma, PointerFileName, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the download and returns immediately.
        ''' </summary>
        Public Overloads Sub DownloadDocumentAsync(ByVal Firma As String, ByVal PointerFileName As String, ByVal sMessage As String, ByVal userState As Object)
            ' Lazy delegate creation, kept for later calls.
            If (Me.onBeginDownloadDocumentDelegate Is Nothing) Then
                Me.onBeginDownloadDocumentDelegate = AddressOf Me.OnBeginDownloadDocument
            End If
            If (Me.onEndDownloadDocumentDelegate Is Nothing) Then
                Me.onEndDownloadDocumentDelegate = AddressOf Me.OnEndDownloadDocument
            End If
            If (Me.onDownloadDocumentCompletedDelegate Is Nothing) Then
                Me.onDownloadDocumentCompletedDelegate = AddressOf Me.OnDownloadDocumentCompleted
            End If
            ' The order {Firma, PointerFileName, sMessage} matches the indexes in
            ' OnBeginDownloadDocument.
            MyBase.InvokeAsync(Me.onBeginDownloadDocumentDelegate, New Object() {Firma, PointerFileName, sMessage}, Me.onEndDownloadDocumentDelegate, Me.onDownloadDocumentCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns the service's Boolean and overwrites sMessage. A False result does not throw, so
        ''' the caller has to test it.
        ''' </summary>
        Function MoveDocument(ByVal Firma As String, ByVal PointerFileNameFrom As String, ByVal PointerFileNameTo As String, ByVal IsMove As Boolean, ByRef sMessage As String) As Boolean Implements LineWin.CloudDocumentManager.ICloudDocumentManager.MoveDocument
            ' The channel writes the reply message into sMessage. The Boolean is returned
            ' untouched.
            Return MyBase.Channel.MoveDocument(Firma, PointerFileNameFrom, PointerFileNameTo, IsMove, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins MoveDocument. sMessage is only sent, and the IAsyncResult goes once to
        ''' EndMoveDocument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginMoveDocument(ByVal Firma As String, ByVal PointerFileNameFrom As String, ByVal PointerFileNameTo As String, ByVal IsMove As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginMoveDocument
            Return MyBase.Channel.BeginMoveDocument(Firma, PointerFileNameFrom, PointerFileNameTo, IsMove, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the Boolean and overwrites sMessage. Only a fault or communication failure
        ''' throws; a False reply does not.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndMoveDocument(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndMoveDocument
            Return MyBase.Channel.EndMoveDocument(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter that unpacks the five values from MoveDocumentAsync.
        ''' </summary>
        Private Function OnBeginMoveDocument(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim PointerFileNameFrom As String = CType(inValues(1),String)
            Dim PointerFileNameTo As String = CType(inValues(2),String)
            ' IsMove sits at index 3, between the two pointer names and sMessage, as built in
            ' MoveDocumentAsync. PointerFileNameFrom and PointerFileNameTo are both Strings, so
            ' swapping them on either side goes unnoticed and reverses the operation's direction.
            Dim IsMove As Boolean = CType(inValues(3),Boolean)
            ' The input-only sMessage sits last, at index 4.
            Dim sMessage As String = CType(inValues(4),String)
            ' Completion flows back into OnEndMoveDocument.
            Return Me.BeginMoveDocument(Firma, PointerFileNameFrom, PointerFileNameTo, IsMove, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndMoveDocument(ByVal result As System.IAsyncResult) As Object()
            ' A Nothing placeholder that EndMoveDocument overwrites.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault thrown here reaches the handler as Error, which is distinct from a False
            ' reply.
            Dim retVal As Boolean = Me.EndMoveDocument(sMessage, result)
            ' Results(0) is the message and Results(1) the Boolean, for example {message, False}
            ' when the service declines.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by MoveDocumentAsync.
        ''' </summary>
        Private Sub OnMoveDocumentCompleted(ByVal state As Object)
            ' With no handler, the Boolean and message are discarded.
            If (Not (Me.MoveDocumentCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Results keeps the message at 0 and the Boolean at 1.
                RaiseEvent MoveDocumentCompleted(Me, New MoveDocumentCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is an input only. The Boolean and the service's message arrive in the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub MoveDocumentAsync(ByVal Firma As String, ByVal PointerFileNameFrom As String, ByVal PointerFileNameTo As String, ByVal IsMove As Boolean, ByVal sMessage As String)
            ' Passes Nothing as userState.
            Me.MoveDocumentAsync(Firma, PointerFileNameFrom, PointerFileNameTo, IsMove, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. A handler must check both Error and Results(1) to know whether the move
        ''' happened.
        ''' </summary>
        Public Overloads Sub MoveDocumentAsync(ByVal Firma As String, ByVal PointerFileNameFrom As String, ByVal PointerFileNameTo As String, ByVal IsMove As Boolean, ByVal sMessage As String, ByVal userState As Object)
            ' Delegates are created on the first call.
            If (Me.onBeginMoveDocumentDelegate Is Nothing) Then
                Me.onBeginMoveDocumentDelegate = AddressOf Me.OnBeginMoveDocument
            End If
            If (Me.onEndMoveDocumentDelegate Is Nothing) Then
                Me.onEndMoveDocumentDelegate = AddressOf Me.OnEndMoveDocument
            End If
            If (Me.onMoveDocumentCompletedDelegate Is Nothing) Then
                Me.onMoveDocumentCompletedDelegate = AddressOf Me.OnMoveDocumentCompleted
            End If
            ' Five values, in the order OnBeginMoveDocument reads them. IsMove is boxed as a
            ' Boolean at index 3.
            MyBase.InvokeAsync(Me.onBeginMoveDocumentDelegate, New Object() {Firma, PointerFileNameFrom, PointerFileNameTo, IsMove, sMessage}, Me.onEndMoveDocumentDelegate, Me.onMoveDocumentCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only Firma and returns the service's String reply as is.
        ''' </summary>
        Function SyncDocuments(ByVal Firma As String) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.SyncDocuments
            ' No checks here. A fault or timeout reaches the caller as an exception.
            Return MyBase.Channel.SyncDocuments(Firma)
        End Function
        
        ''' <summary>
        ''' Starts SyncDocuments without waiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSyncDocuments(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginSyncDocuments
            Return MyBase.Channel.BeginSyncDocuments(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes SyncDocuments and returns its String reply, throwing any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSyncDocuments(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndSyncDocuments
            Return MyBase.Channel.EndSyncDocuments(result)
        End Function
        
        ''' <summary>
        ''' Reads the single value from the array built in SyncDocumentsAsync.
        ''' </summary>
        Private Function OnBeginSyncDocuments(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the only slot.
            Dim Firma As String = CType(inValues(0),String)
            ' Completion proceeds through InvokeAsync's callback into OnEndSyncDocuments.
            Return Me.BeginSyncDocuments(Firma, callback, asyncState)
        End Function
        
        Private Function OnEndSyncDocuments(ByVal result As System.IAsyncResult) As Object()
            ' Faults propagate and become the event's Error.
            Dim retVal As String = Me.EndSyncDocuments(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Posted through the context captured by SyncDocumentsAsync.
        ''' </summary>
        Private Sub OnSyncDocumentsCompleted(ByVal state As Object)
            ' If no handler is attached, the outcome is lost.
            If (Not (Me.SyncDocumentsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' UserState is carried over unchanged.
                RaiseEvent SyncDocumentsCompleted(Me, New SyncDocumentsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub SyncDocumentsAsync(ByVal Firma As String)
            Me.SyncDocumentsAsync(Firma, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SyncDocuments and returns immediately.
        ''' </summary>
        Public Overloads Sub SyncDocumentsAsync(ByVal Firma As String, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginSyncDocumentsDelegate Is Nothing) Then
                Me.onBeginSyncDocumentsDelegate = AddressOf Me.OnBeginSyncDocuments
            End If
            If (Me.onEndSyncDocumentsDelegate Is Nothing) Then
                Me.onEndSyncDocumentsDelegate = AddressOf Me.OnEndSyncDocuments
            End If
            If (Me.onSyncDocumentsCompletedDelegate Is Nothing) Then
                Me.onSyncDocumentsCompletedDelegate = AddressOf Me.OnSyncDocumentsCompleted
            End If
            ' {Firma} is read back at index 0.
            MyBase.InvokeAsync(Me.onBeginSyncDocumentsDelegate, New Object() {Firma}, Me.onEndSyncDocumentsDelegate, Me.onSyncDocumentsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends NoviText for the document named by Firma, SubFolder and FileName. The String reply
        ''' is returned without interpretation.
        ''' </summary>
        Function UpdateOpis(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal NoviText As String) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.UpdateOpis
            ' The four Strings go to the channel unchanged, and the reply is returned.
            Return MyBase.Channel.UpdateOpis(Firma, SubFolder, FileName, NoviText)
        End Function
        
        ''' <summary>
        ''' Starts UpdateOpis. Pass the IAsyncResult once to EndUpdateOpis.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginUpdateOpis(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal NoviText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginUpdateOpis
            Return MyBase.Channel.BeginUpdateOpis(Firma, SubFolder, FileName, NoviText, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes UpdateOpis and returns the reply. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndUpdateOpis(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndUpdateOpis
            Return MyBase.Channel.EndUpdateOpis(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 3 are Firma, SubFolder, FileName and NoviText, all Strings. The order in
        ''' UpdateOpisAsync must match, or the text is sent in the place of a file name.
        ''' </summary>
        Private Function OnBeginUpdateOpis(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Every slot is converted to String by the runtime, so a wrong order goes unnoticed.
            Dim Firma As String = CType(inValues(0),String)
            Dim SubFolder As String = CType(inValues(1),String)
            Dim FileName As String = CType(inValues(2),String)
            Dim NoviText As String = CType(inValues(3),String)
            ' Completion is routed to OnEndUpdateOpis.
            Return Me.BeginUpdateOpis(Firma, SubFolder, FileName, NoviText, callback, asyncState)
        End Function
        
        Private Function OnEndUpdateOpis(ByVal result As System.IAsyncResult) As Object()
            ' An exception here becomes Error of UpdateOpisCompleted.
            Dim retVal As String = Me.EndUpdateOpis(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by UpdateOpisAsync.
        ''' </summary>
        Private Sub OnUpdateOpisCompleted(ByVal state As Object)
            ' Without a handler, the completion is dropped.
            If (Not (Me.UpdateOpisCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Builds fresh UpdateOpisCompletedEventArgs for this call.
                RaiseEvent UpdateOpisCompleted(Me, New UpdateOpisCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub UpdateOpisAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal NoviText As String)
            Me.UpdateOpisAsync(Firma, SubFolder, FileName, NoviText, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts UpdateOpis and returns without waiting.
        ''' </summary>
        Public Overloads Sub UpdateOpisAsync(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal NoviText As String, ByVal userState As Object)
            ' Lazy delegate creation for UpdateOpis.
            If (Me.onBeginUpdateOpisDelegate Is Nothing) Then
                Me.onBeginUpdateOpisDelegate = AddressOf Me.OnBeginUpdateOpis
            End If
            If (Me.onEndUpdateOpisDelegate Is Nothing) Then
                Me.onEndUpdateOpisDelegate = AddressOf Me.OnEndUpdateOpis
            End If
            If (Me.onUpdateOpisCompletedDelegate Is Nothing) Then
                Me.onUpdateOpisCompletedDelegate = AddressOf Me.OnUpdateOpisCompleted
            End If
            ' The order is Firma, SubFolder, FileName, NoviText, matching OnBeginUpdateOpis.
            MyBase.InvokeAsync(Me.onBeginUpdateOpisDelegate, New Object() {Firma, SubFolder, FileName, NoviText}, Me.onEndUpdateOpisDelegate, Me.onUpdateOpisCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Like ListByIndexTable with an extra Folder argument in second position. sMessage is
        ''' ByRef and is overwritten with the service's message.
        ''' </summary>
        Function ListByIndexTableByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.ListByIndexTableByFolder
            ' Folder is passed exactly as given. sMessage is overwritten with the reply message.
            Return MyBase.Channel.ListByIndexTableByFolder(Firma, Folder, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins ListByIndexTableByFolder. sMessage is only sent here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginListByIndexTableByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginListByIndexTableByFolder
            Return MyBase.Channel.BeginListByIndexTableByFolder(Firma, Folder, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Overwrites sMessage with the reply message and returns the DataSet. Failures are thrown
        ''' here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndListByIndexTableByFolder(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndListByIndexTableByFolder
            Return MyBase.Channel.EndListByIndexTableByFolder(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the three-element array from ListByIndexTableByFolderAsync.
        ''' </summary>
        Private Function OnBeginListByIndexTableByFolder(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Folder As String = CType(inValues(1),String)
            ' This ByRef local receives nothing useful from Begin. The reply message comes through
            ' the End call.
            Dim sMessage As String = CType(inValues(2),String)
            ' Completion flows to OnEndListByIndexTableByFolder.
            Return Me.BeginListByIndexTableByFolder(Firma, Folder, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results(0) is the message and Results(1) the DataSet, as in the other list operations.
        ''' </summary>
        Private Function OnEndListByIndexTableByFolder(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is overwritten by EndListByIndexTableByFolder.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault thrown here becomes the event's Error, and no Results are built.
            Dim retVal As System.Data.DataSet = Me.EndListByIndexTableByFolder(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by ListByIndexTableByFolderAsync.
        ''' </summary>
        Private Sub OnListByIndexTableByFolderCompleted(ByVal state As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.ListByIndexTableByFolderCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' The two-element Results passes into the args unchanged.
                RaiseEvent ListByIndexTableByFolderCompleted(Me, New ListByIndexTableByFolderCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub ListByIndexTableByFolderAsync(ByVal Firma As String, ByVal Folder As String, ByVal sMessage As String)
            Me.ListByIndexTableByFolderAsync(Firma, Folder, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the listing and returns immediately.
        ''' </summary>
        Public Overloads Sub ListByIndexTableByFolderAsync(ByVal Firma As String, ByVal Folder As String, ByVal sMessage As String, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginListByIndexTableByFolderDelegate Is Nothing) Then
                Me.onBeginListByIndexTableByFolderDelegate = AddressOf Me.OnBeginListByIndexTableByFolder
            End If
            If (Me.onEndListByIndexTableByFolderDelegate Is Nothing) Then
                Me.onEndListByIndexTableByFolderDelegate = AddressOf Me.OnEndListByIndexTableByFolder
            End If
            If (Me.onListByIndexTableByFolderCompletedDelegate Is Nothing) Then
                Me.onListByIndexTableByFolderCompletedDelegate = AddressOf Me.OnListByIndexTableByFolderCompleted
            End If
            ' Firma, Folder and sMessage at indexes 0, 1 and 2.
            MyBase.InvokeAsync(Me.onBeginListByIndexTableByFolderDelegate, New Object() {Firma, Folder, sMessage}, Me.onEndListByIndexTableByFolderDelegate, Me.onListByIndexTableByFolderCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as ListByIndexTableByFolder, but a separate operation. Folder is passed
        ''' exactly as given.
        ''' </summary>
        Function ListByFileSystemByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.ListByFileSystemByFolder
            ' sMessage is overwritten with the reply message, and the DataSet is returned without
            ' being examined.
            Return MyBase.Channel.ListByFileSystemByFolder(Firma, Folder, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins ListByFileSystemByFolder. sMessage is only sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginListByFileSystemByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginListByFileSystemByFolder
            Return MyBase.Channel.BeginListByFileSystemByFolder(Firma, Folder, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the reply message into sMessage and returns the DataSet. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndListByFileSystemByFolder(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndListByFileSystemByFolder
            Return MyBase.Channel.EndListByFileSystemByFolder(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the array built in ListByFileSystemByFolderAsync.
        ''' </summary>
        Private Function OnBeginListByFileSystemByFolder(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Folder As String = CType(inValues(1),String)
            ' sMessage at index 2 is sent only.
            Dim sMessage As String = CType(inValues(2),String)
            ' Completion goes to OnEndListByFileSystemByFolder.
            Return Me.BeginListByFileSystemByFolder(Firma, Folder, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndListByFileSystemByFolder(ByVal result As System.IAsyncResult) As Object()
            ' A Nothing placeholder that the End call overwrites through ByRef.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault here becomes Error, and Results stays Nothing.
            Dim retVal As System.Data.DataSet = Me.EndListByFileSystemByFolder(sMessage, result)
            ' Same order as the other list operations: message at 0, DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by ListByFileSystemByFolderAsync.
        ''' </summary>
        Private Sub OnListByFileSystemByFolderCompleted(ByVal state As Object)
            ' With no handler, the outcome is discarded.
            If (Not (Me.ListByFileSystemByFolderCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Results, Error and UserState pass through unchanged.
                RaiseEvent ListByFileSystemByFolderCompleted(Me, New ListByFileSystemByFolderCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub ListByFileSystemByFolderAsync(ByVal Firma As String, ByVal Folder As String, ByVal sMessage As String)
            Me.ListByFileSystemByFolderAsync(Firma, Folder, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once.
        ''' </summary>
        Public Overloads Sub ListByFileSystemByFolderAsync(ByVal Firma As String, ByVal Folder As String, ByVal sMessage As String, ByVal userState As Object)
            ' Lazy delegate setup.
            If (Me.onBeginListByFileSystemByFolderDelegate Is Nothing) Then
                Me.onBeginListByFileSystemByFolderDelegate = AddressOf Me.OnBeginListByFileSystemByFolder
            End If
            If (Me.onEndListByFileSystemByFolderDelegate Is Nothing) Then
                Me.onEndListByFileSystemByFolderDelegate = AddressOf Me.OnEndListByFileSystemByFolder
            End If
            If (Me.onListByFileSystemByFolderCompletedDelegate Is Nothing) Then
                Me.onListByFileSystemByFolderCompletedDelegate = AddressOf Me.OnListByFileSystemByFolderCompleted
            End If
            ' Three values, in the order OnBeginListByFileSystemByFolder reads them.
            MyBase.InvokeAsync(Me.onBeginListByFileSystemByFolderDelegate, New Object() {Firma, Folder, sMessage}, Me.onEndListByFileSystemByFolderDelegate, Me.onListByFileSystemByFolderCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' DatumOd and DatumDo are sent as full Date values, time of day included, and nothing here
        ''' checks that DatumOd is not after DatumDo. The result is a single String with no separate
        ''' message.
        ''' </summary>
        Function GO_DownLoad(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.GO_DownLoad
            ' Nothing here converts between local and UTC time. The Date values go to the channel
            ' as the caller built them.
            Return MyBase.Channel.GO_DownLoad(FirmaID, DatumOd, DatumDo)
        End Function
        
        ''' <summary>
        ''' Begins GO_DownLoad. Pass the IAsyncResult once to EndGO_DownLoad.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGO_DownLoad(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginGO_DownLoad
            Return MyBase.Channel.BeginGO_DownLoad(FirmaID, DatumOd, DatumDo, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes GO_DownLoad and returns its String. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGO_DownLoad(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndGO_DownLoad
            Return MyBase.Channel.EndGO_DownLoad(result)
        End Function
        
        Private Function OnBeginGO_DownLoad(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' FirmaID is read at index 0, converted to String by the runtime.
            Dim FirmaID As String = CType(inValues(0),String)
            ' The dates are unboxed at indexes 1 and 2. Both are Date, so swapping them in
            ' GO_DownLoadAsync goes unnoticed and sends a reversed range.
            Dim DatumOd As Date = CType(inValues(1),Date)
            ' CType from Object to Date goes through the runtime conversion, so a boxed String in
            ' this slot would be parsed as a date rather than rejected.
            Dim DatumDo As Date = CType(inValues(2),Date)
            ' Completion is routed to OnEndGO_DownLoad.
            Return Me.BeginGO_DownLoad(FirmaID, DatumOd, DatumDo, callback, asyncState)
        End Function
        
        Private Function OnEndGO_DownLoad(ByVal result As System.IAsyncResult) As Object()
            ' An exception here becomes Error of GO_DownLoadCompleted.
            Dim retVal As String = Me.EndGO_DownLoad(result)
            ' Results(0) is the single reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by GO_DownLoadAsync.
        ''' </summary>
        Private Sub OnGO_DownLoadCompleted(ByVal state As Object)
            ' Without a handler, the completion is dropped.
            If (Not (Me.GO_DownLoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' A fresh args object is built for each completion.
                RaiseEvent GO_DownLoadCompleted(Me, New GO_DownLoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub GO_DownLoadAsync(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date)
            Me.GO_DownLoadAsync(FirmaID, DatumOd, DatumDo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GO_DownLoad and returns immediately.
        ''' </summary>
        Public Overloads Sub GO_DownLoadAsync(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginGO_DownLoadDelegate Is Nothing) Then
                Me.onBeginGO_DownLoadDelegate = AddressOf Me.OnBeginGO_DownLoad
            End If
            If (Me.onEndGO_DownLoadDelegate Is Nothing) Then
                Me.onEndGO_DownLoadDelegate = AddressOf Me.OnEndGO_DownLoad
            End If
            If (Me.onGO_DownLoadCompletedDelegate Is Nothing) Then
                Me.onGO_DownLoadCompletedDelegate = AddressOf Me.OnGO_DownLoadCompleted
            End If
            ' The two Dates are boxed into the array, and OnBeginGO_DownLoad unboxes them at
            ' indexes 1 and 2.
            MyBase.InvokeAsync(Me.onBeginGO_DownLoadDelegate, New Object() {FirmaID, DatumOd, DatumDo}, Me.onEndGO_DownLoadDelegate, Me.onGO_DownLoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same range arguments as GO_DownLoad, but the result comes back as bytes, and the
        ''' service's message is written into sMessage.
        ''' </summary>
        Function GO_DownLoad_Light(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.GO_DownLoad_Light
            ' The channel overwrites sMessage with the reply message, and the bytes are returned
            ' without being examined.
            Return MyBase.Channel.GO_DownLoad_Light(FirmaID, DatumOd, DatumDo, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins GO_DownLoad_Light. sMessage is only sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGO_DownLoad_Light(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginGO_DownLoad_Light
            Return MyBase.Channel.BeginGO_DownLoad_Light(FirmaID, DatumOd, DatumDo, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the bytes and overwrites sMessage. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGO_DownLoad_Light(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndGO_DownLoad_Light
            Return MyBase.Channel.EndGO_DownLoad_Light(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the four-element array from GO_DownLoad_LightAsync.
        ''' </summary>
        Private Function OnBeginGO_DownLoad_Light(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DatumOd As Date = CType(inValues(1),Date)
            Dim DatumDo As Date = CType(inValues(2),Date)
            ' The input-only sMessage is last, at index 3.
            Dim sMessage As String = CType(inValues(3),String)
            ' Completion flows to OnEndGO_DownLoad_Light.
            Return Me.BeginGO_DownLoad_Light(FirmaID, DatumOd, DatumDo, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndGO_DownLoad_Light(ByVal result As System.IAsyncResult) As Object()
            ' A Nothing placeholder, overwritten by the End call.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault thrown here becomes Error, and no bytes are reported.
            Dim retVal() As Byte = Me.EndGO_DownLoad_Light(sMessage, result)
            ' Results(0) is the message and Results(1) the bytes.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by GO_DownLoad_LightAsync.
        ''' </summary>
        Private Sub OnGO_DownLoad_LightCompleted(ByVal state As Object)
            ' With no handler, the bytes are discarded.
            If (Not (Me.GO_DownLoad_LightCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' The two-element Results passes into the args unchanged.
                RaiseEvent GO_DownLoad_LightCompleted(Me, New GO_DownLoad_LightCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sMessage is sent as an input only; read the reply message from the completed results.
        ''' </summary>
        Public Overloads Sub GO_DownLoad_LightAsync(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal sMessage As String)
            ' Forwards with Nothing as userState.
            Me.GO_DownLoad_LightAsync(FirmaID, DatumOd, DatumDo, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GO_DownLoad_Light and returns at once.
        ''' </summary>
        Public Overloads Sub GO_DownLoad_LightAsync(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal sMessage As String, ByVal userState As Object)
            ' Lazy delegate setup.
            If (Me.onBeginGO_DownLoad_LightDelegate Is Nothing) Then
                Me.onBeginGO_DownLoad_LightDelegate = AddressOf Me.OnBeginGO_DownLoad_Light
            End If
            If (Me.onEndGO_DownLoad_LightDelegate Is Nothing) Then
                Me.onEndGO_DownLoad_LightDelegate = AddressOf Me.OnEndGO_DownLoad_Light
            End If
            If (Me.onGO_DownLoad_LightCompletedDelegate Is Nothing) Then
                Me.onGO_DownLoad_LightCompletedDelegate = AddressOf Me.OnGO_DownLoad_LightCompleted
            End If
            ' FirmaID, the two Dates and sMessage, in the order OnBeginGO_DownLoad_Light reads
            ' them.
            MyBase.InvokeAsync(Me.onBeginGO_DownLoad_LightDelegate, New Object() {FirmaID, DatumOd, DatumDo, sMessage}, Me.onEndGO_DownLoad_LightDelegate, Me.onGO_DownLoad_LightCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' data travels whole in one message and is bounded by the binding's message size limit.
        ''' Filename is passed to the service unchanged.
        ''' </summary>
        Function GO_Upload(ByVal FirmaID As String, ByVal Filename As String, ByVal data() As Byte) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.GO_Upload
            ' The three values go to the channel unchanged. data is sent whole in one message.
            Return MyBase.Channel.GO_Upload(FirmaID, Filename, data)
        End Function
        
        ''' <summary>
        ''' Begins GO_Upload. Pass the IAsyncResult once to EndGO_Upload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGO_Upload(ByVal FirmaID As String, ByVal Filename As String, ByVal data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginGO_Upload
            Return MyBase.Channel.BeginGO_Upload(FirmaID, Filename, data, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGO_Upload(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndGO_Upload
            Return MyBase.Channel.EndGO_Upload(result)
        End Function
        
        ''' <summary>
        ''' Adapter for the three-element array from GO_UploadAsync.
        ''' </summary>
        Private Function OnBeginGO_Upload(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' Filename at index 1 is converted to String by the runtime.
            Dim Filename As String = CType(inValues(1),String)
            ' Index 2 must be the Byte() and index 1 the Filename, as built in GO_UploadAsync.
            Dim data() As Byte = CType(inValues(2),Byte())
            ' Completion flows to OnEndGO_Upload.
            Return Me.BeginGO_Upload(FirmaID, Filename, data, callback, asyncState)
        End Function
        
        Private Function OnEndGO_Upload(ByVal result As System.IAsyncResult) As Object()
            ' An exception here becomes Error of GO_UploadCompleted.
            Dim retVal As String = Me.EndGO_Upload(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by GO_UploadAsync.
        ''' </summary>
        Private Sub OnGO_UploadCompleted(ByVal state As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.GO_UploadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' UserState is carried into the args unchanged.
                RaiseEvent GO_UploadCompleted(Me, New GO_UploadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub GO_UploadAsync(ByVal FirmaID As String, ByVal Filename As String, ByVal data() As Byte)
            Me.GO_UploadAsync(FirmaID, Filename, data, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the upload and returns. This code places data in the array without copying it.
        ''' </summary>
        Public Overloads Sub GO_UploadAsync(ByVal FirmaID As String, ByVal Filename As String, ByVal data() As Byte, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginGO_UploadDelegate Is Nothing) Then
                Me.onBeginGO_UploadDelegate = AddressOf Me.OnBeginGO_Upload
            End If
            If (Me.onEndGO_UploadDelegate Is Nothing) Then
                Me.onEndGO_UploadDelegate = AddressOf Me.OnEndGO_Upload
            End If
            If (Me.onGO_UploadCompletedDelegate Is Nothing) Then
                Me.onGO_UploadCompletedDelegate = AddressOf Me.OnGO_UploadCompleted
            End If
            ' {FirmaID, Filename, data}, in the order OnBeginGO_Upload reads them.
            MyBase.InvokeAsync(Me.onBeginGO_UploadDelegate, New Object() {FirmaID, Filename, data}, Me.onEndGO_UploadDelegate, Me.onGO_UploadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Iskoristeno and Kvota are ByRef Decimals written from the reply, and the Boolean is a
        ''' separate result. Nothing here relates the three, so whatever combination the service
        ''' returns reaches the caller unchanged.
        ''' </summary>
        Function KvotaHDD(ByVal Firma As String, ByRef Iskoristeno As Decimal, ByRef Kvota As Decimal) As Boolean Implements LineWin.CloudDocumentManager.ICloudDocumentManager.KvotaHDD
            ' The channel writes the reply's two Decimals into the caller's variables before the
            ' Boolean is returned. A False Boolean is not an exception.
            Return MyBase.Channel.KvotaHDD(Firma, Iskoristeno, Kvota)
        End Function
        
        ''' <summary>
        ''' Begins KvotaHDD. The Decimals passed here are sent but not updated by this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginKvotaHDD(ByVal Firma As String, ByRef Iskoristeno As Decimal, ByRef Kvota As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginKvotaHDD
            Return MyBase.Channel.BeginKvotaHDD(Firma, Iskoristeno, Kvota, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The two Decimals are written only here, so variables passed to BeginKvotaHDD keep their
        ''' old values until this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndKvotaHDD(ByRef Iskoristeno As Decimal, ByRef Kvota As Decimal, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndKvotaHDD
            ' Faults during the exchange are thrown here, and then no Boolean is returned.
            Return MyBase.Channel.EndKvotaHDD(Iskoristeno, Kvota, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the three-element array from KvotaHDDAsync.
        ''' </summary>
        Private Function OnBeginKvotaHDD(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Firma is at index 0.
            Dim Firma As String = CType(inValues(0),String)
            ' CType unboxes a Decimal at index 1 and again at index 2, from the array Firma,
            ' Iskoristeno, Kvota built in KvotaHDDAsync. A swap of the two Decimals there is
            ' caught by no type check.
            Dim Iskoristeno As Decimal = CType(inValues(1),Decimal)
            ' CType to Decimal goes through the runtime conversion, so a boxed Integer or Double
            ' would also be accepted here and converted.
            Dim Kvota As Decimal = CType(inValues(2),Decimal)
            ' These two locals are passed ByRef to BeginKvotaHDD, but Begin returns before the
            ' reply exists. The updated values come back only through EndKvotaHDD, in
            ' OnEndKvotaHDD.
            Return Me.BeginKvotaHDD(Firma, Iskoristeno, Kvota, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the three-element Results for KvotaHDDCompleted.
        ''' </summary>
        Private Function OnEndKvotaHDD(ByVal result As System.IAsyncResult) As Object()
            ' Both start at 0D, and EndKvotaHDD overwrites them through ByRef. The numbers the
            ' caller handed to KvotaHDDAsync are sent to the service, but the completed event
            ' never reports them.
            Dim Iskoristeno As Decimal = GetDefaultValueForInitialization(Of Decimal)
            Dim Kvota As Decimal = GetDefaultValueForInitialization(Of Decimal)
            ' A fault thrown here reaches the handler as Error. Results is then Nothing, and
            ' neither Decimal is available.
            Dim retVal As Boolean = Me.EndKvotaHDD(Iskoristeno, Kvota, result)
            ' Outputs come first in parameter order, then the return value. A reply with
            ' Iskoristeno 120, Kvota 500 and True arrives as {120D, 500D, True}, so the Boolean is
            ' Results(2), not Results(0).
            Return New Object() {Iskoristeno, Kvota, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by KvotaHDDAsync.
        ''' </summary>
        Private Sub OnKvotaHDDCompleted(ByVal state As Object)
            ' Without a handler, the figures are discarded.
            If (Not (Me.KvotaHDDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' The three-element Results passes into the args unchanged.
                RaiseEvent KvotaHDDCompleted(Me, New KvotaHDDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Iskoristeno and Kvota are taken by value here, although the blocking KvotaHDD returns
        ''' them ByRef. In the event form the caller's variables never change, and the service's
        ''' numbers arrive only in the completed results.
        ''' </summary>
        Public Overloads Sub KvotaHDDAsync(ByVal Firma As String, ByVal Iskoristeno As Decimal, ByVal Kvota As Decimal)
            ' userState is Nothing.
            Me.KvotaHDDAsync(Firma, Iskoristeno, Kvota, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts KvotaHDD and returns immediately.
        ''' </summary>
        Public Overloads Sub KvotaHDDAsync(ByVal Firma As String, ByVal Iskoristeno As Decimal, ByVal Kvota As Decimal, ByVal userState As Object)
            ' Lazy delegate setup.
            If (Me.onBeginKvotaHDDDelegate Is Nothing) Then
                Me.onBeginKvotaHDDDelegate = AddressOf Me.OnBeginKvotaHDD
            End If
            If (Me.onEndKvotaHDDDelegate Is Nothing) Then
                Me.onEndKvotaHDDDelegate = AddressOf Me.OnEndKvotaHDD
            End If
            If (Me.onKvotaHDDCompletedDelegate Is Nothing) Then
                Me.onKvotaHDDCompletedDelegate = AddressOf Me.OnKvotaHDDCompleted
            End If
            ' Firma, Iskoristeno, Kvota, in the order OnBeginKvotaHDD reads them.
            MyBase.InvokeAsync(Me.onBeginKvotaHDDDelegate, New Object() {Firma, Iskoristeno, Kvota}, Me.onEndKvotaHDDDelegate, Me.onKvotaHDDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' DS is serialized into the request, so a large DataSet runs into the binding's message
        ''' size limit. Sifrarnik and isUpdate are passed through unchanged, and the String reply is
        ''' handed back as is.
        ''' </summary>
        Function Import_Sifrarnik(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.Import_Sifrarnik
            ' Sifrarnik is a Short, so values outside -32768 to 32767 cannot be passed.
            Return MyBase.Channel.Import_Sifrarnik(Firma, Sifrarnik, DS, isUpdate)
        End Function
        
        ''' <summary>
        ''' Begins Import_Sifrarnik. Pass the IAsyncResult once to EndImport_Sifrarnik.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginImport_Sifrarnik(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginImport_Sifrarnik
            Return MyBase.Channel.BeginImport_Sifrarnik(Firma, Sifrarnik, DS, isUpdate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndImport_Sifrarnik(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndImport_Sifrarnik
            Return MyBase.Channel.EndImport_Sifrarnik(result)
        End Function
        
        ''' <summary>
        ''' Adapter for the four-element array from Import_SifrarnikAsync.
        ''' </summary>
        Private Function OnBeginImport_Sifrarnik(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' CType to Short goes through the runtime conversion: a boxed Integer 400 here would
            ' be narrowed without error, while 40000 would throw OverflowException.
            Dim Sifrarnik As Short = CType(inValues(1),Short)
            ' Sifrarnik at index 1 is a Short and DS at index 2 is a DataSet, matching the array
            ' built in Import_SifrarnikAsync.
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' isUpdate is last, at index 3. A boxed String such as "True" would also be converted
            ' here.
            Dim isUpdate As Boolean = CType(inValues(3),Boolean)
            ' Completion flows to OnEndImport_Sifrarnik.
            Return Me.BeginImport_Sifrarnik(Firma, Sifrarnik, DS, isUpdate, callback, asyncState)
        End Function
        
        Private Function OnEndImport_Sifrarnik(ByVal result As System.IAsyncResult) As Object()
            ' An exception here becomes Error of Import_SifrarnikCompleted.
            Dim retVal As String = Me.EndImport_Sifrarnik(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by Import_SifrarnikAsync.
        ''' </summary>
        Private Sub OnImport_SifrarnikCompleted(ByVal state As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.Import_SifrarnikCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Fresh args are built for each completion.
                RaiseEvent Import_SifrarnikCompleted(Me, New Import_SifrarnikCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub Import_SifrarnikAsync(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean)
            Me.Import_SifrarnikAsync(Firma, Sifrarnik, DS, isUpdate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the import and returns at once.
        ''' </summary>
        Public Overloads Sub Import_SifrarnikAsync(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginImport_SifrarnikDelegate Is Nothing) Then
                Me.onBeginImport_SifrarnikDelegate = AddressOf Me.OnBeginImport_Sifrarnik
            End If
            If (Me.onEndImport_SifrarnikDelegate Is Nothing) Then
                Me.onEndImport_SifrarnikDelegate = AddressOf Me.OnEndImport_Sifrarnik
            End If
            If (Me.onImport_SifrarnikCompletedDelegate Is Nothing) Then
                Me.onImport_SifrarnikCompletedDelegate = AddressOf Me.OnImport_SifrarnikCompleted
            End If
            ' The DataSet itself goes into the array, not a copy, so leave it unchanged until the
            ' call completes.
            MyBase.InvokeAsync(Me.onBeginImport_SifrarnikDelegate, New Object() {Firma, Sifrarnik, DS, isUpdate}, Me.onEndImport_SifrarnikDelegate, Me.onImport_SifrarnikCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same as Import_Sifrarnik, but the rows travel as a Byte() in data rather than as a
        ''' DataSet.
        ''' </summary>
        Function Import_SifrarnikByte(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal data() As Byte, ByVal isUpdate As Boolean) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.Import_SifrarnikByte
            ' data goes to the channel whole and unchanged, bounded by the binding's message size.
            Return MyBase.Channel.Import_SifrarnikByte(Firma, Sifrarnik, data, isUpdate)
        End Function
        
        ''' <summary>
        ''' Begins Import_SifrarnikByte. Pass the IAsyncResult once to EndImport_SifrarnikByte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginImport_SifrarnikByte(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal data() As Byte, ByVal isUpdate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginImport_SifrarnikByte
            Return MyBase.Channel.BeginImport_SifrarnikByte(Firma, Sifrarnik, data, isUpdate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndImport_SifrarnikByte(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndImport_SifrarnikByte
            Return MyBase.Channel.EndImport_SifrarnikByte(result)
        End Function
        
        ''' <summary>
        ''' Adapter for the four-element array from Import_SifrarnikByteAsync.
        ''' </summary>
        Private Function OnBeginImport_SifrarnikByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' The Short at index 1 is converted by the runtime, so a boxed Integer that does not
            ' fit throws OverflowException.
            Dim Sifrarnik As Short = CType(inValues(1),Short)
            ' Index 2 is the Byte() here, where Import_Sifrarnik and Import_Sifrarnik_Append have
            ' the DataSet in the same slot.
            Dim data() As Byte = CType(inValues(2),Byte())
            ' isUpdate is at index 3.
            Dim isUpdate As Boolean = CType(inValues(3),Boolean)
            ' Completion flows to OnEndImport_SifrarnikByte.
            Return Me.BeginImport_SifrarnikByte(Firma, Sifrarnik, data, isUpdate, callback, asyncState)
        End Function
        
        Private Function OnEndImport_SifrarnikByte(ByVal result As System.IAsyncResult) As Object()
            ' An exception here becomes the event's Error.
            Dim retVal As String = Me.EndImport_SifrarnikByte(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by Import_SifrarnikByteAsync.
        ''' </summary>
        Private Sub OnImport_SifrarnikByteCompleted(ByVal state As Object)
            ' Without a handler, the completion is dropped.
            If (Not (Me.Import_SifrarnikByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' UserState is carried over unchanged.
                RaiseEvent Import_SifrarnikByteCompleted(Me, New Import_SifrarnikByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub Import_SifrarnikByteAsync(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal data() As Byte, ByVal isUpdate As Boolean)
            Me.Import_SifrarnikByteAsync(Firma, Sifrarnik, data, isUpdate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the import and returns without waiting.
        ''' </summary>
        Public Overloads Sub Import_SifrarnikByteAsync(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal data() As Byte, ByVal isUpdate As Boolean, ByVal userState As Object)
            ' Lazy delegate setup.
            If (Me.onBeginImport_SifrarnikByteDelegate Is Nothing) Then
                Me.onBeginImport_SifrarnikByteDelegate = AddressOf Me.OnBeginImport_SifrarnikByte
            End If
            If (Me.onEndImport_SifrarnikByteDelegate Is Nothing) Then
                Me.onEndImport_SifrarnikByteDelegate = AddressOf Me.OnEndImport_SifrarnikByte
            End If
            If (Me.onImport_SifrarnikByteCompletedDelegate Is Nothing) Then
                Me.onImport_SifrarnikByteCompletedDelegate = AddressOf Me.OnImport_SifrarnikByteCompleted
            End If
            ' Firma, Sifrarnik, data, isUpdate, in the order OnBeginImport_SifrarnikByte reads
            ' them.
            MyBase.InvokeAsync(Me.onBeginImport_SifrarnikByteDelegate, New Object() {Firma, Sifrarnik, data, isUpdate}, Me.onEndImport_SifrarnikByteDelegate, Me.onImport_SifrarnikByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes only Firma and hands the String reply back to the caller without interpretation.
        ''' </summary>
        Function PraznjenjeUserData(ByVal Firma As String) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.PraznjenjeUserData
            ' Firma goes through unchanged. Faults surface here as exceptions.
            Return MyBase.Channel.PraznjenjeUserData(Firma)
        End Function
        
        ''' <summary>
        ''' Begins PraznjenjeUserData. Pass the IAsyncResult once to EndPraznjenjeUserData.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginPraznjenjeUserData(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginPraznjenjeUserData
            Return MyBase.Channel.BeginPraznjenjeUserData(Firma, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndPraznjenjeUserData(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndPraznjenjeUserData
            Return MyBase.Channel.EndPraznjenjeUserData(result)
        End Function
        
        ''' <summary>
        ''' Adapter for the one-element array from PraznjenjeUserDataAsync.
        ''' </summary>
        Private Function OnBeginPraznjenjeUserData(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Index 0 is the only slot.
            Dim Firma As String = CType(inValues(0),String)
            ' Completion flows to OnEndPraznjenjeUserData.
            Return Me.BeginPraznjenjeUserData(Firma, callback, asyncState)
        End Function
        
        Private Function OnEndPraznjenjeUserData(ByVal result As System.IAsyncResult) As Object()
            ' An exception here becomes Error of PraznjenjeUserDataCompleted.
            Dim retVal As String = Me.EndPraznjenjeUserData(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by PraznjenjeUserDataAsync.
        ''' </summary>
        Private Sub OnPraznjenjeUserDataCompleted(ByVal state As Object)
            ' With no handler, the outcome is lost.
            If (Not (Me.PraznjenjeUserDataCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Fresh args are built for each completion.
                RaiseEvent PraznjenjeUserDataCompleted(Me, New PraznjenjeUserDataCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub PraznjenjeUserDataAsync(ByVal Firma As String)
            Me.PraznjenjeUserDataAsync(Firma, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns immediately.
        ''' </summary>
        Public Overloads Sub PraznjenjeUserDataAsync(ByVal Firma As String, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginPraznjenjeUserDataDelegate Is Nothing) Then
                Me.onBeginPraznjenjeUserDataDelegate = AddressOf Me.OnBeginPraznjenjeUserData
            End If
            If (Me.onEndPraznjenjeUserDataDelegate Is Nothing) Then
                Me.onEndPraznjenjeUserDataDelegate = AddressOf Me.OnEndPraznjenjeUserData
            End If
            If (Me.onPraznjenjeUserDataCompletedDelegate Is Nothing) Then
                Me.onPraznjenjeUserDataCompletedDelegate = AddressOf Me.OnPraznjenjeUserDataCompleted
            End If
            ' {Firma} is read back at index 0.
            MyBase.InvokeAsync(Me.onBeginPraznjenjeUserDataDelegate, New Object() {Firma}, Me.onEndPraznjenjeUserDataDelegate, Me.onPraznjenjeUserDataCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Godina is a Short here but an Integer in GO_DownLoad_Prazan, so a year held as Integer
        ''' must be narrowed for this call. sMessage is overwritten with the service's message.
        ''' </summary>
        Function GO_DownLoad_Obrazac(ByVal FirmaID As String, ByVal Godina As Short, ByRef sMessage As String) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.GO_DownLoad_Obrazac
            ' Godina must already be a Short. An Integer year such as 2024 fits and converts with
            ' CShort.
            Return MyBase.Channel.GO_DownLoad_Obrazac(FirmaID, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins GO_DownLoad_Obrazac. sMessage is only sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGO_DownLoad_Obrazac(ByVal FirmaID As String, ByVal Godina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginGO_DownLoad_Obrazac
            Return MyBase.Channel.BeginGO_DownLoad_Obrazac(FirmaID, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the bytes and overwrites sMessage. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGO_DownLoad_Obrazac(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndGO_DownLoad_Obrazac
            Return MyBase.Channel.EndGO_DownLoad_Obrazac(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the three-element array from GO_DownLoad_ObrazacAsync.
        ''' </summary>
        Private Function OnBeginGO_DownLoad_Obrazac(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' FirmaID is at index 0.
            Dim FirmaID As String = CType(inValues(0),String)
            ' GO_DownLoad_ObrazacAsync already takes Godina as Short, so the boxed value at index
            ' 1 is unboxed to the same type.
            Dim Godina As Short = CType(inValues(1),Short)
            ' The input-only sMessage is at index 2.
            Dim sMessage As String = CType(inValues(2),String)
            ' Completion flows to OnEndGO_DownLoad_Obrazac.
            Return Me.BeginGO_DownLoad_Obrazac(FirmaID, Godina, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndGO_DownLoad_Obrazac(ByVal result As System.IAsyncResult) As Object()
            ' A Nothing placeholder, overwritten by the End call.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault here becomes Error, and no bytes are reported.
            Dim retVal() As Byte = Me.EndGO_DownLoad_Obrazac(sMessage, result)
            ' Results(0) is the message and Results(1) the bytes.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by GO_DownLoad_ObrazacAsync.
        ''' </summary>
        Private Sub OnGO_DownLoad_ObrazacCompleted(ByVal state As Object)
            ' Without a handler, the bytes are discarded.
            If (Not (Me.GO_DownLoad_ObrazacCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Results passes into the args unchanged.
                RaiseEvent GO_DownLoad_ObrazacCompleted(Me, New GO_DownLoad_ObrazacCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub GO_DownLoad_ObrazacAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal sMessage As String)
            Me.GO_DownLoad_ObrazacAsync(FirmaID, Godina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once.
        ''' </summary>
        Public Overloads Sub GO_DownLoad_ObrazacAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Lazy delegate setup.
            If (Me.onBeginGO_DownLoad_ObrazacDelegate Is Nothing) Then
                Me.onBeginGO_DownLoad_ObrazacDelegate = AddressOf Me.OnBeginGO_DownLoad_Obrazac
            End If
            If (Me.onEndGO_DownLoad_ObrazacDelegate Is Nothing) Then
                Me.onEndGO_DownLoad_ObrazacDelegate = AddressOf Me.OnEndGO_DownLoad_Obrazac
            End If
            If (Me.onGO_DownLoad_ObrazacCompletedDelegate Is Nothing) Then
                Me.onGO_DownLoad_ObrazacCompletedDelegate = AddressOf Me.OnGO_DownLoad_ObrazacCompleted
            End If
            ' Godina is boxed as a Short, the type that OnBeginGO_DownLoad_Obrazac unboxes.
            MyBase.InvokeAsync(Me.onBeginGO_DownLoad_ObrazacDelegate, New Object() {FirmaID, Godina, sMessage}, Me.onEndGO_DownLoad_ObrazacDelegate, Me.onGO_DownLoad_ObrazacCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same arguments and the same ByRef message as DownloadDocument, but a separate service
        ''' operation.
        ''' </summary>
        Function DownloadDocThumbNail(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.DownloadDocThumbNail
            ' The channel writes the reply message into sMessage and returns the bytes without
            ' this code examining them.
            Return MyBase.Channel.DownloadDocThumbNail(Firma, PointerFileName, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins DownloadDocThumbNail. sMessage is only sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginDownloadDocThumbNail(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginDownloadDocThumbNail
            Return MyBase.Channel.BeginDownloadDocThumbNail(Firma, PointerFileName, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the bytes and overwrites sMessage. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndDownloadDocThumbNail(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndDownloadDocThumbNail
            Return MyBase.Channel.EndDownloadDocThumbNail(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the three-element array from DownloadDocThumbNailAsync.
        ''' </summary>
        Private Function OnBeginDownloadDocThumbNail(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' PointerFileName is at index 1, between Firma and sMessage.
            Dim PointerFileName As String = CType(inValues(1),String)
            ' sMessage at index 2 is sent only.
            Dim sMessage As String = CType(inValues(2),String)
            ' Completion flows to OnEndDownloadDocThumbNail.
            Return Me.BeginDownloadDocThumbNail(Firma, PointerFileName, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndDownloadDocThumbNail(ByVal result As System.IAsyncResult) As Object()
            ' A Nothing placeholder, overwritten through ByRef.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault here becomes Error, and Results stays Nothing.
            Dim retVal() As Byte = Me.EndDownloadDocThumbNail(sMessage, result)
            ' Results(0) is the message and Results(1) the thumbnail bytes.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by DownloadDocThumbNailAsync.
        ''' </summary>
        Private Sub OnDownloadDocThumbNailCompleted(ByVal state As Object)
            ' With no handler, the bytes are discarded.
            If (Not (Me.DownloadDocThumbNailCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' The two-element Results passes into the args unchanged.
                RaiseEvent DownloadDocThumbNailCompleted(Me, New DownloadDocThumbNailCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub DownloadDocThumbNailAsync(ByVal Firma As String, ByVal PointerFileName As String, ByVal sMessage As String)
            Me.DownloadDocThumbNailAsync(Firma, PointerFileName, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns immediately.
        ''' </summary>
        Public Overloads Sub DownloadDocThumbNailAsync(ByVal Firma As String, ByVal PointerFileName As String, ByVal sMessage As String, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginDownloadDocThumbNailDelegate Is Nothing) Then
                Me.onBeginDownloadDocThumbNailDelegate = AddressOf Me.OnBeginDownloadDocThumbNail
            End If
            If (Me.onEndDownloadDocThumbNailDelegate Is Nothing) Then
                Me.onEndDownloadDocThumbNailDelegate = AddressOf Me.OnEndDownloadDocThumbNail
            End If
            If (Me.onDownloadDocThumbNailCompletedDelegate Is Nothing) Then
                Me.onDownloadDocThumbNailCompletedDelegate = AddressOf Me.OnDownloadDocThumbNailCompleted
            End If
            ' {Firma, PointerFileName, sMessage}, matching OnBeginDownloadDocThumbNail.
            MyBase.InvokeAsync(Me.onBeginDownloadDocThumbNailDelegate, New Object() {Firma, PointerFileName, sMessage}, Me.onEndDownloadDocThumbNailDelegate, Me.onDownloadDocThumbNailCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes a Date range like GO_DownLoad, returns bytes and overwrites sMessage with the
        ''' service's message. The two dates are not checked against each other here.
        ''' </summary>
        Function Selmerex_ExportExcelJalvaro(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.Selmerex_ExportExcelJalvaro
            ' Nothing here converts the Date values between local and UTC time. sMessage is
            ' overwritten with the reply message.
            Return MyBase.Channel.Selmerex_ExportExcelJalvaro(FirmaID, OdDat, DoDat, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins Selmerex_ExportExcelJalvaro. sMessage is only sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSelmerex_ExportExcelJalvaro(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginSelmerex_ExportExcelJalvaro
            Return MyBase.Channel.BeginSelmerex_ExportExcelJalvaro(FirmaID, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the bytes and overwrites sMessage. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSelmerex_ExportExcelJalvaro(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndSelmerex_ExportExcelJalvaro
            Return MyBase.Channel.EndSelmerex_ExportExcelJalvaro(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the four-element array from Selmerex_ExportExcelJalvaroAsync.
        ''' </summary>
        Private Function OnBeginSelmerex_ExportExcelJalvaro(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' FirmaID is at index 0.
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType to Date goes through the runtime conversion, so a boxed String here would be
            ' parsed instead of rejected.
            Dim OdDat As Date = CType(inValues(1),Date)
            ' OdDat is at index 1 and DoDat at 2. Both are Date, so swapping them in the async
            ' overload goes unnoticed.
            Dim DoDat As Date = CType(inValues(2),Date)
            ' The input-only sMessage is at index 3.
            Dim sMessage As String = CType(inValues(3),String)
            ' Completion flows to OnEndSelmerex_ExportExcelJalvaro.
            Return Me.BeginSelmerex_ExportExcelJalvaro(FirmaID, OdDat, DoDat, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndSelmerex_ExportExcelJalvaro(ByVal result As System.IAsyncResult) As Object()
            ' A Nothing placeholder that the End call overwrites.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault here becomes Error, and no bytes are reported.
            Dim retVal() As Byte = Me.EndSelmerex_ExportExcelJalvaro(sMessage, result)
            ' Results(0) is the message and Results(1) the bytes.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by Selmerex_ExportExcelJalvaroAsync.
        ''' </summary>
        Private Sub OnSelmerex_ExportExcelJalvaroCompleted(ByVal state As Object)
            ' Without a handler, the bytes are discarded.
            If (Not (Me.Selmerex_ExportExcelJalvaroCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Results passes into the args unchanged.
                RaiseEvent Selmerex_ExportExcelJalvaroCompleted(Me, New Selmerex_ExportExcelJalvaroCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub Selmerex_ExportExcelJalvaroAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String)
            Me.Selmerex_ExportExcelJalvaroAsync(FirmaID, OdDat, DoDat, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the export and returns at once.
        ''' </summary>
        Public Overloads Sub Selmerex_ExportExcelJalvaroAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal sMessage As String, ByVal userState As Object)
            ' Lazy delegate setup.
            If (Me.onBeginSelmerex_ExportExcelJalvaroDelegate Is Nothing) Then
                Me.onBeginSelmerex_ExportExcelJalvaroDelegate = AddressOf Me.OnBeginSelmerex_ExportExcelJalvaro
            End If
            If (Me.onEndSelmerex_ExportExcelJalvaroDelegate Is Nothing) Then
                Me.onEndSelmerex_ExportExcelJalvaroDelegate = AddressOf Me.OnEndSelmerex_ExportExcelJalvaro
            End If
            If (Me.onSelmerex_ExportExcelJalvaroCompletedDelegate Is Nothing) Then
                Me.onSelmerex_ExportExcelJalvaroCompletedDelegate = AddressOf Me.OnSelmerex_ExportExcelJalvaroCompleted
            End If
            ' FirmaID, OdDat, DoDat, sMessage, in the order OnBeginSelmerex_ExportExcelJalvaro
            ' reads them.
            MyBase.InvokeAsync(Me.onBeginSelmerex_ExportExcelJalvaroDelegate, New Object() {FirmaID, OdDat, DoDat, sMessage}, Me.onEndSelmerex_ExportExcelJalvaroDelegate, Me.onSelmerex_ExportExcelJalvaroCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Godina is an Integer here but a Short in GO_DownLoad_Obrazac. The same year variable
        ''' cannot feed both calls without a conversion in one direction.
        ''' </summary>
        Function GO_DownLoad_Prazan(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.GO_DownLoad_Prazan
            ' Godina is an Integer here, so a year such as 2024 is passed without narrowing.
            Return MyBase.Channel.GO_DownLoad_Prazan(FirmaID, Godina, sMessage)
        End Function
        
        ''' <summary>
        ''' Begins GO_DownLoad_Prazan. sMessage is only sent.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginGO_DownLoad_Prazan(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginGO_DownLoad_Prazan
            Return MyBase.Channel.BeginGO_DownLoad_Prazan(FirmaID, Godina, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the bytes and overwrites sMessage. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndGO_DownLoad_Prazan(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndGO_DownLoad_Prazan
            Return MyBase.Channel.EndGO_DownLoad_Prazan(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Adapter for the three-element array from GO_DownLoad_PrazanAsync.
        ''' </summary>
        Private Function OnBeginGO_DownLoad_Prazan(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' FirmaID is at index 0.
            Dim FirmaID As String = CType(inValues(0),String)
            ' CType to Integer goes through the runtime conversion, so a boxed Short here would
            ' also be accepted and widened.
            Dim Godina As Integer = CType(inValues(1),Integer)
            ' sMessage at index 2 is sent only.
            Dim sMessage As String = CType(inValues(2),String)
            ' Completion flows to OnEndGO_DownLoad_Prazan.
            Return Me.BeginGO_DownLoad_Prazan(FirmaID, Godina, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndGO_DownLoad_Prazan(ByVal result As System.IAsyncResult) As Object()
            ' A Nothing placeholder, overwritten through ByRef.
            Dim sMessage As String = GetDefaultValueForInitialization(Of String)
            ' A fault here becomes Error, and Results stays Nothing.
            Dim retVal() As Byte = Me.EndGO_DownLoad_Prazan(sMessage, result)
            ' Results(0) is the message and Results(1) the bytes.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by GO_DownLoad_PrazanAsync.
        ''' </summary>
        Private Sub OnGO_DownLoad_PrazanCompleted(ByVal state As Object)
            ' Without a handler, the bytes are dropped.
            If (Not (Me.GO_DownLoad_PrazanCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Results passes into the args unchanged.
                RaiseEvent GO_DownLoad_PrazanCompleted(Me, New GO_DownLoad_PrazanCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub GO_DownLoad_PrazanAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal sMessage As String)
            Me.GO_DownLoad_PrazanAsync(FirmaID, Godina, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns immediately.
        ''' </summary>
        Public Overloads Sub GO_DownLoad_PrazanAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' One-time delegate setup.
            If (Me.onBeginGO_DownLoad_PrazanDelegate Is Nothing) Then
                Me.onBeginGO_DownLoad_PrazanDelegate = AddressOf Me.OnBeginGO_DownLoad_Prazan
            End If
            If (Me.onEndGO_DownLoad_PrazanDelegate Is Nothing) Then
                Me.onEndGO_DownLoad_PrazanDelegate = AddressOf Me.OnEndGO_DownLoad_Prazan
            End If
            If (Me.onGO_DownLoad_PrazanCompletedDelegate Is Nothing) Then
                Me.onGO_DownLoad_PrazanCompletedDelegate = AddressOf Me.OnGO_DownLoad_PrazanCompleted
            End If
            ' Godina is boxed as an Integer at index 1.
            MyBase.InvokeAsync(Me.onBeginGO_DownLoad_PrazanDelegate, New Object() {FirmaID, Godina, sMessage}, Me.onEndGO_DownLoad_PrazanDelegate, Me.onGO_DownLoad_PrazanCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same parameters as Import_Sifrarnik, but a separate service operation. Matching
        ''' signatures do not make the two interchangeable.
        ''' </summary>
        Function Import_Sifrarnik_Append(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.Import_Sifrarnik_Append
            ' The DataSet is serialized into the request, so its size is bounded by the binding's
            ' message limit.
            Return MyBase.Channel.Import_Sifrarnik_Append(Firma, Sifrarnik, DS, isUpdate)
        End Function
        
        ''' <summary>
        ''' Begins Import_Sifrarnik_Append. Pass the IAsyncResult once to
        ''' EndImport_Sifrarnik_Append.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginImport_Sifrarnik_Append(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudDocumentManager.ICloudDocumentManager.BeginImport_Sifrarnik_Append
            Return MyBase.Channel.BeginImport_Sifrarnik_Append(Firma, Sifrarnik, DS, isUpdate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply. Faults are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndImport_Sifrarnik_Append(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudDocumentManager.ICloudDocumentManager.EndImport_Sifrarnik_Append
            Return MyBase.Channel.EndImport_Sifrarnik_Append(result)
        End Function
        
        ''' <summary>
        ''' Adapter for the four-element array from Import_Sifrarnik_AppendAsync.
        ''' </summary>
        Private Function OnBeginImport_Sifrarnik_Append(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            ' The Short is converted by the runtime, so a boxed Integer above 32767 throws
            ' OverflowException.
            Dim Sifrarnik As Short = CType(inValues(1),Short)
            ' A plain reference cast, so anything other than a DataSet or Nothing throws
            ' InvalidCastException.
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            ' isUpdate at index 3 is the last value in the array built by
            ' Import_Sifrarnik_AppendAsync.
            Dim isUpdate As Boolean = CType(inValues(3),Boolean)
            ' Completion flows to OnEndImport_Sifrarnik_Append.
            Return Me.BeginImport_Sifrarnik_Append(Firma, Sifrarnik, DS, isUpdate, callback, asyncState)
        End Function
        
        Private Function OnEndImport_Sifrarnik_Append(ByVal result As System.IAsyncResult) As Object()
            ' An exception here becomes Error of Import_Sifrarnik_AppendCompleted.
            Dim retVal As String = Me.EndImport_Sifrarnik_Append(result)
            ' Results(0) is the reply String.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs in the context captured by Import_Sifrarnik_AppendAsync.
        ''' </summary>
        Private Sub OnImport_Sifrarnik_AppendCompleted(ByVal state As Object)
            ' Without a handler, the outcome is dropped.
            If (Not (Me.Import_Sifrarnik_AppendCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudDocumentManager.ICloudDocumentManager).InvokeAsyncCompletedEventArgs)
                ' Fresh args are built for each completion, carrying the caller's userState.
                RaiseEvent Import_Sifrarnik_AppendCompleted(Me, New Import_Sifrarnik_AppendCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' userState is Nothing.
        ''' </summary>
        Public Overloads Sub Import_Sifrarnik_AppendAsync(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean)
            Me.Import_Sifrarnik_AppendAsync(Firma, Sifrarnik, DS, isUpdate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the import and returns at once. The DataSet goes into the array without a copy.
        ''' </summary>
        Public Overloads Sub Import_Sifrarnik_AppendAsync(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean, ByVal userState As Object)
            ' Lazy, one-time delegate setup.
            If (Me.onBeginImport_Sifrarnik_AppendDelegate Is Nothing) Then
                Me.onBeginImport_Sifrarnik_AppendDelegate = AddressOf Me.OnBeginImport_Sifrarnik_Append
            End If
            If (Me.onEndImport_Sifrarnik_AppendDelegate Is Nothing) Then
                Me.onEndImport_Sifrarnik_AppendDelegate = AddressOf Me.OnEndImport_Sifrarnik_Append
            End If
            If (Me.onImport_Sifrarnik_AppendCompletedDelegate Is Nothing) Then
                Me.onImport_Sifrarnik_AppendCompletedDelegate = AddressOf Me.OnImport_Sifrarnik_AppendCompleted
            End If
            ' Firma, Sifrarnik, DS, isUpdate, in the order OnBeginImport_Sifrarnik_Append reads
            ' them.
            MyBase.InvokeAsync(Me.onBeginImport_Sifrarnik_AppendDelegate, New Object() {Firma, Sifrarnik, DS, isUpdate}, Me.onEndImport_Sifrarnik_AppendDelegate, Me.onImport_Sifrarnik_AppendCompletedDelegate, userState)
        End Sub
    End Class
    
End Namespace
