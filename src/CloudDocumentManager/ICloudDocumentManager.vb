' Declares the client contract for a document and data service covering uploads, downloads, moves,
' deletes and listings of documents, folder setup, backups, a quota query, imports of DataSets or
' byte arrays, and several exports returned as byte arrays. Every operation exists as a blocking
' method plus a Begin/End pair with the same Action, so one service call can be made either way.
' Most calls take the firm identifier first and get back a String, Boolean, Byte() or DataSet,
' often with a message through a ByRef String. No state is shared between calls, so any required
' order is left to the service.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace CloudDocumentManager
    
    ''' <summary>
    ''' The endpoint's contract entry must carry this ConfigurationName, and each Action and
    ''' ReplyAction below must match the service exactly, otherwise the request is not dispatched to
    ''' the intended operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="CloudDocumentManager.ICloudDocumentManager")>  _
    Public Interface ICloudDocumentManager
        
        ''' <summary>
        ''' The outcome comes back only as a String, with no ByRef value, so callers must read any
        ''' success or failure from that text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseXML", ReplyAction:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseXMLResponse")>  _
        Function BackUpDataBaseXML(ByVal Firma As String, ByVal FirmaNaziv As String) As String
        
        ''' <summary>
        ''' Begin returns at once with an IAsyncResult; the callback runs when the reply arrives,
        ''' and EndBackUpDataBaseXML must then be called with that same result to obtain the String
        ''' or have a fault rethrown.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseXML", ReplyAction:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseXMLResponse")>  _
        Function BeginBackUpDataBaseXML(ByVal Firma As String, ByVal FirmaNaziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBackUpDataBaseXML(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Shares the Firma-only signature with CreateFolderStructure, SyncDocuments and
        ''' PraznjenjeUserData, so only the Action string decides which of them the service runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseCheck", ReplyAction:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseCheckResponse")>  _
        Function BackUpDataBaseCheck(ByVal Firma As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseCheck", ReplyAction:="http://tempuri.org/ICloudDocumentManager/BackUpDataBaseCheckResponse")>  _
        Function BeginBackUpDataBaseCheck(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndBackUpDataBaseCheck(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Like BackUpDataBaseCheck it reports only through the returned String, so the caller
        ''' learns the result by reading that text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/CreateFolderStructure", ReplyAction:="http://tempuri.org/ICloudDocumentManager/CreateFolderStructureResponse")>  _
        Function CreateFolderStructure(ByVal Firma As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/CreateFolderStructure", ReplyAction:="http://tempuri.org/ICloudDocumentManager/CreateFolderStructureResponse")>  _
        Function BeginCreateFolderStructure(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndCreateFolderStructure(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' sMessage is ByRef and separate from the DataSet: its current value is sent, and the
        ''' service's value replaces it when the reply is read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/ListByFileSystem", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByFileSystemResponse")>  _
        Function ListByFileSystem(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        ''' <summary>
        ''' In this Begin form the ByRef sMessage is only sent; its reply value is not written until
        ''' EndListByFileSystem runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/ListByFileSystem", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByFileSystemResponse")>  _
        Function BeginListByFileSystem(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End takes sMessage before the IAsyncResult and fills it from the same reply that
        ''' supplies the DataSet.
        ''' </summary>
        Function EndListByFileSystem(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The signature is identical to ListByFileSystem, so only the Action tells the two apart,
        ''' and mixing up the strings would call the other operation without any error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/ListByIndexTable", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByIndexTableResponse")>  _
        Function ListByIndexTable(ByVal Firma As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/ListByIndexTable", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByIndexTableResponse")>  _
        Function BeginListByIndexTable(ByVal Firma As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndListByIndexTable(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' The whole file travels as one Byte() inside the message, so its size is bounded by the
        ''' binding's message size and array length quotas, and a larger file fails before it
        ''' reaches the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/UploadDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UploadDocumentResponse")>  _
        Function UploadDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte) As String
        
        ''' <summary>
        ''' The byte array is captured into the request when Begin is called, and the upload's
        ''' String result is read through EndUploadDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/UploadDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UploadDocumentResponse")>  _
        Function BeginUploadDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUploadDocument(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The parameters are the same as in UploadDocument, so only this Action string selects
        ''' this variant.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/UploadDocument_izServisa", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UploadDocument_izServisaResponse")>  _
        Function UploadDocument_izServisa(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/UploadDocument_izServisa", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UploadDocument_izServisaResponse")>  _
        Function BeginUploadDocument_izServisa(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal Opis As String, ByVal Doc() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUploadDocument_izServisa(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes FirmaID and the bytes but no folder or file name, so where the content ends up is
        ''' decided entirely by the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/UploadArtikliZip", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UploadArtikliZipResponse")>  _
        Function UploadArtikliZip(ByVal FirmaID As String, ByVal Doc() As Byte) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/UploadArtikliZip", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UploadArtikliZipResponse")>  _
        Function BeginUploadArtikliZip(ByVal FirmaID As String, ByVal Doc() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUploadArtikliZip(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Reports through a String, unlike MoveDocument, which returns a Boolean plus a ByRef
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/DeleteDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/DeleteDocumentResponse")>  _
        Function DeleteDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/DeleteDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/DeleteDocumentResponse")>  _
        Function BeginDeleteDocument(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDeleteDocument(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' The file content is returned as a Byte() and a text message through the ByRef sMessage,
        ''' so the whole document must fit within the client binding's receive quotas.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/DownloadDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/DownloadDocumentResponse")>  _
        Function DownloadDocument(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/DownloadDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/DownloadDocumentResponse")>  _
        Function BeginDownloadDocument(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End writes sMessage and returns the bytes from the same reply; its IAsyncResult must
        ''' come from BeginDownloadDocument.
        ''' </summary>
        Function EndDownloadDocument(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Both pointer names and IsMove are sent as given; the Boolean result and sMessage arrive
        ''' together in one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/MoveDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/MoveDocumentResponse")>  _
        Function MoveDocument(ByVal Firma As String, ByVal PointerFileNameFrom As String, ByVal PointerFileNameTo As String, ByVal IsMove As Boolean, ByRef sMessage As String) As Boolean
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/MoveDocument", ReplyAction:="http://tempuri.org/ICloudDocumentManager/MoveDocumentResponse")>  _
        Function BeginMoveDocument(ByVal Firma As String, ByVal PointerFileNameFrom As String, ByVal PointerFileNameTo As String, ByVal IsMove As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sMessage comes before the IAsyncResult, matching the sync method's order of reply
        ''' values.
        ''' </summary>
        Function EndMoveDocument(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' Takes only the firm and returns a String, so everything the call acts on is decided on
        ''' the service side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/SyncDocuments", ReplyAction:="http://tempuri.org/ICloudDocumentManager/SyncDocumentsResponse")>  _
        Function SyncDocuments(ByVal Firma As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/SyncDocuments", ReplyAction:="http://tempuri.org/ICloudDocumentManager/SyncDocumentsResponse")>  _
        Function BeginSyncDocuments(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSyncDocuments(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' NoviText is sent as a plain string, and the String result is the only feedback.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/UpdateOpis", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UpdateOpisResponse")>  _
        Function UpdateOpis(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal NoviText As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/UpdateOpis", ReplyAction:="http://tempuri.org/ICloudDocumentManager/UpdateOpisResponse")>  _
        Function BeginUpdateOpis(ByVal Firma As String, ByVal SubFolder As String, ByVal FileName As String, ByVal NoviText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndUpdateOpis(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Adds a Folder argument to ListByIndexTable, while sMessage behaves the same way, sent
        ''' and then overwritten by the reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/ListByIndexTableByFolder", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByIndexTableByFolderResponse")>  _
        Function ListByIndexTableByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/ListByIndexTableByFolder", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByIndexTableByFolderResponse")>  _
        Function BeginListByIndexTableByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndListByIndexTableByFolder(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Pairs with ListByIndexTableByFolder in the same way as ListByFileSystem pairs with
        ''' ListByIndexTable; the two differ only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/ListByFileSystemByFolder", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByFileSystemByFolderResponse")>  _
        Function ListByFileSystemByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String) As System.Data.DataSet
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/ListByFileSystemByFolder", ReplyAction:="http://tempuri.org/ICloudDocumentManager/ListByFileSystemByFolderResponse")>  _
        Function BeginListByFileSystemByFolder(ByVal Firma As String, ByVal Folder As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndListByFileSystemByFolder(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet
        
        ''' <summary>
        ''' Both Date arguments are serialized as given, including their DateTimeKind, so the
        ''' service receives whatever time zone marking the caller's values carry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoadResponse")>  _
        Function GO_DownLoad(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoadResponse")>  _
        Function BeginGO_DownLoad(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGO_DownLoad(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same inputs as GO_DownLoad, but the result is a Byte() with a ByRef message instead of a
        ''' String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_Light", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_LightResponse")>  _
        Function GO_DownLoad_Light(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_Light", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_LightResponse")>  _
        Function BeginGO_DownLoad_Light(ByVal FirmaID As String, ByVal DatumOd As Date, ByVal DatumDo As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' sMessage precedes the IAsyncResult and is filled from the reply alongside the returned
        ''' bytes.
        ''' </summary>
        Function EndGO_DownLoad_Light(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Filename and data are sent together in one message, so the file size is bounded by the
        ''' binding's quotas in the same way as UploadDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/GO_Upload", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_UploadResponse")>  _
        Function GO_Upload(ByVal FirmaID As String, ByVal Filename As String, ByVal data() As Byte) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/GO_Upload", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_UploadResponse")>  _
        Function BeginGO_Upload(ByVal FirmaID As String, ByVal Filename As String, ByVal data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGO_Upload(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Iskoristeno and Kvota are both ByRef Decimal, so their values are sent and then replaced
        ''' by the reply's values together with the Boolean result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/KvotaHDD", ReplyAction:="http://tempuri.org/ICloudDocumentManager/KvotaHDDResponse")>  _
        Function KvotaHDD(ByVal Firma As String, ByRef Iskoristeno As Decimal, ByRef Kvota As Decimal) As Boolean
        
        ''' <summary>
        ''' In Begin the two Decimal arguments are only sent, and their reply values appear when
        ''' EndKvotaHDD runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/KvotaHDD", ReplyAction:="http://tempuri.org/ICloudDocumentManager/KvotaHDDResponse")>  _
        Function BeginKvotaHDD(ByVal Firma As String, ByRef Iskoristeno As Decimal, ByRef Kvota As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        ''' <summary>
        ''' End takes both Decimals in the same order as the sync method, before the IAsyncResult,
        ''' so swapping the arguments would swap the two returned values.
        ''' </summary>
        Function EndKvotaHDD(ByRef Iskoristeno As Decimal, ByRef Kvota As Decimal, ByVal result As System.IAsyncResult) As Boolean
        
        ''' <summary>
        ''' The whole DataSet, including its schema, is serialized into the request, so large tables
        ''' can exceed the binding's message size limit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/Import_Sifrarnik", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Import_SifrarnikResponse")>  _
        Function Import_Sifrarnik(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/Import_Sifrarnik", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Import_SifrarnikResponse")>  _
        Function BeginImport_Sifrarnik(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImport_Sifrarnik(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Same as Import_Sifrarnik except that the data travels as a Byte(), so its format is
        ''' whatever the service expects to read from those bytes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/Import_SifrarnikByte", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Import_SifrarnikByteResponse")>  _
        Function Import_SifrarnikByte(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal data() As Byte, ByVal isUpdate As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/Import_SifrarnikByte", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Import_SifrarnikByteResponse")>  _
        Function BeginImport_SifrarnikByte(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal data() As Byte, ByVal isUpdate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImport_SifrarnikByte(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Takes only the firm and returns a String.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/PraznjenjeUserData", ReplyAction:="http://tempuri.org/ICloudDocumentManager/PraznjenjeUserDataResponse")>  _
        Function PraznjenjeUserData(ByVal Firma As String) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/PraznjenjeUserData", ReplyAction:="http://tempuri.org/ICloudDocumentManager/PraznjenjeUserDataResponse")>  _
        Function BeginPraznjenjeUserData(ByVal Firma As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndPraznjenjeUserData(ByVal result As System.IAsyncResult) As String
        
        ''' <summary>
        ''' Godina is a Short here but an Integer in GO_DownLoad_Prazan, so a value passed here must
        ''' stay within Short range, at most 32767.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_Obrazac", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_ObrazacResponse")>  _
        Function GO_DownLoad_Obrazac(ByVal FirmaID As String, ByVal Godina As Short, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_Obrazac", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_ObrazacResponse")>  _
        Function BeginGO_DownLoad_Obrazac(ByVal FirmaID As String, ByVal Godina As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGO_DownLoad_Obrazac(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Same inputs and outputs as DownloadDocument, differing only by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/DownloadDocThumbNail", ReplyAction:="http://tempuri.org/ICloudDocumentManager/DownloadDocThumbNailResponse")>  _
        Function DownloadDocThumbNail(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/DownloadDocThumbNail", ReplyAction:="http://tempuri.org/ICloudDocumentManager/DownloadDocThumbNailResponse")>  _
        Function BeginDownloadDocThumbNail(ByVal Firma As String, ByVal PointerFileName As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndDownloadDocThumbNail(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' OdDat and DoDat are serialized like the Date arguments of GO_DownLoad, and the output
        ''' comes back as bytes plus a ByRef message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/Selmerex_ExportExcelJalvaro", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Selmerex_ExportExcelJalvaroResponse")>  _
        Function Selmerex_ExportExcelJalvaro(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/Selmerex_ExportExcelJalvaro", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Selmerex_ExportExcelJalvaroResponse")>  _
        Function BeginSelmerex_ExportExcelJalvaro(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndSelmerex_ExportExcelJalvaro(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' Integer Godina accepts a wider range than the Short in GO_DownLoad_Obrazac.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_Prazan", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_PrazanResponse")>  _
        Function GO_DownLoad_Prazan(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String) As Byte()
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_Prazan", ReplyAction:="http://tempuri.org/ICloudDocumentManager/GO_DownLoad_PrazanResponse")>  _
        Function BeginGO_DownLoad_Prazan(ByVal FirmaID As String, ByVal Godina As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndGO_DownLoad_Prazan(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte()
        
        ''' <summary>
        ''' The parameters are identical to Import_Sifrarnik, so only the Action decides which of
        ''' the two the service runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/ICloudDocumentManager/Import_Sifrarnik_Append", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Import_Sifrarnik_AppendResponse")>  _
        Function Import_Sifrarnik_Append(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean) As String
        
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=true, Action:="http://tempuri.org/ICloudDocumentManager/Import_Sifrarnik_Append", ReplyAction:="http://tempuri.org/ICloudDocumentManager/Import_Sifrarnik_AppendResponse")>  _
        Function BeginImport_Sifrarnik_Append(ByVal Firma As String, ByVal Sifrarnik As Short, ByVal DS As System.Data.DataSet, ByVal isUpdate As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        
        Function EndImport_Sifrarnik_Append(ByVal result As System.IAsyncResult) As String
    End Interface
   
End Namespace
