' Adds the asynchronous plumbing for three service operations: Fisk_PreuzimanjeNaServis_Report,
' Virmani_Export_ISO_XML and Fiskalizacija_GetHistorija. The last two also get blocking calls and
' Begin/End pairs that forward straight to the channel. Each ...Async method caches three
' delegates and hands them to ClientBase.InvokeAsync. InvokeAsync calls the OnBegin delegate with
' a packed argument array, calls the OnEnd delegate when the reply arrives, and then posts the
' OnCompleted delegate, which raises the public ...Completed event. The array built in each Async
' method must match the indexes OnBegin unpacks. The array OnEnd returns puts the ByRef sMessage
' at index 0 and the return value at index 1.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace CloudAlati
    
    Partial Public Class CloudAlatiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati)
        Implements LineWin.CloudAlati.ICloudAlati
        
        ''' <summary>
        ''' InvokeAsync calls this with the array the Async overload packed: FirmaID at 0, FIS_ID at
        ''' 1, sMessage at 2. If either side is reordered, the CType casts receive the wrong values.
        ''' </summary>
        Private Function OnBeginFisk_PreuzimanjeNaServis_Report(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FIS_ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            ' The local sMessage only carries the outgoing text. A message sent back by the
            ' service is read in the End step, not here.
            Return Me.BeginFisk_PreuzimanjeNaServis_Report(FirmaID, FIS_ID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndFisk_PreuzimanjeNaServis_Report(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the default string (Nothing) so that End can fill it through its ByRef
            ' parameter with the message from the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndFisk_PreuzimanjeNaServis_Report(sMessage, result)
            ' InvokeAsync passes this array on as e.Results, so anything that indexes it depends
            ' on this order: message at 0, DataSet at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync posts this through the AsyncOperation it captured when the call started, so
        ''' handlers run in the caller's synchronization context. The state is always an
        ''' InvokeAsyncCompletedEventArgs.
        ''' </summary>
        Private Sub OnFisk_PreuzimanjeNaServis_ReportCompleted(ByVal state As Object)
            ' Checks the event's hidden backing field, which VB names by appending Event. If no
            ' handler is attached, the results and any error are dropped without notice.
            If (Not (Me.Fisk_PreuzimanjeNaServis_ReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                ' Re-wraps results, error, cancel flag and user state in the operation's own args
                ' type. A failed call reaches handlers through e.Error and is not thrown here.
                RaiseEvent Fisk_PreuzimanjeNaServis_ReportCompleted(Me, New Fisk_PreuzimanjeNaServis_ReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state, so handlers cannot use user state to tell overlapping
        ''' calls apart.
        ''' </summary>
        Public Overloads Sub Fisk_PreuzimanjeNaServis_ReportAsync(ByVal FirmaID As String, ByVal FIS_ID As Integer, ByVal sMessage As String)
            Me.Fisk_PreuzimanjeNaServis_ReportAsync(FirmaID, FIS_ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, so the caller's variable never changes. A message the service
        ''' returns only reaches the caller through the completed event.
        ''' </summary>
        Public Overloads Sub Fisk_PreuzimanjeNaServis_ReportAsync(ByVal FirmaID As String, ByVal FIS_ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            ' Each delegate is created on the first Async call and reused by later calls on the
            ' same client.
            If (Me.onBeginFisk_PreuzimanjeNaServis_ReportDelegate Is Nothing) Then
                Me.onBeginFisk_PreuzimanjeNaServis_ReportDelegate = AddressOf Me.OnBeginFisk_PreuzimanjeNaServis_Report
            End If
            If (Me.onEndFisk_PreuzimanjeNaServis_ReportDelegate Is Nothing) Then
                Me.onEndFisk_PreuzimanjeNaServis_ReportDelegate = AddressOf Me.OnEndFisk_PreuzimanjeNaServis_Report
            End If
            If (Me.onFisk_PreuzimanjeNaServis_ReportCompletedDelegate Is Nothing) Then
                Me.onFisk_PreuzimanjeNaServis_ReportCompletedDelegate = AddressOf Me.OnFisk_PreuzimanjeNaServis_ReportCompleted
            End If
            ' The argument order FirmaID, FIS_ID, sMessage must match the indexes that
            ' OnBeginFisk_PreuzimanjeNaServis_Report reads.
            Me.InvokeAsync(Me.onBeginFisk_PreuzimanjeNaServis_ReportDelegate, New Object() {FirmaID, FIS_ID, sMessage}, Me.onEndFisk_PreuzimanjeNaServis_ReportDelegate, Me.onFisk_PreuzimanjeNaServis_ReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives. Because sMessage is ByRef, the returned message
        ''' overwrites the caller's variable along with the byte array result.
        ''' </summary>
        Public Function Virmani_Export_ISO_XML(ByVal FirmaID As String, ByVal Vrsta As Integer, ByRef sMessage As String) As Byte() Implements LineWin.CloudAlati.ICloudAlati.Virmani_Export_ISO_XML
            Return MyBase.Channel.Virmani_Export_ISO_XML(FirmaID, Vrsta, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns at once. The caller must later pass the returned IAsyncResult to
        ''' EndVirmani_Export_ISO_XML, which yields the bytes and sMessage and throws any fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginVirmani_Export_ISO_XML(ByVal FirmaID As String, ByVal Vrsta As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginVirmani_Export_ISO_XML
            Return MyBase.Channel.BeginVirmani_Export_ISO_XML(FirmaID, Vrsta, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndVirmani_Export_ISO_XML(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudAlati.ICloudAlati.EndVirmani_Export_ISO_XML
            Return MyBase.Channel.EndVirmani_Export_ISO_XML(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, Vrsta and sMessage from indexes 0, 1 and 2, matching the array built in
        ''' Virmani_Export_ISO_XMLAsync.
        ''' </summary>
        Private Function OnBeginVirmani_Export_ISO_XML(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Vrsta As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginVirmani_Export_ISO_XML(FirmaID, Vrsta, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndVirmani_Export_ISO_XML(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing, so if End fails before assigning it, no value is carried over.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndVirmani_Export_ISO_XML(sMessage, result)
            ' Same layout as the report path: message at index 0, byte array at 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnVirmani_Export_ISO_XMLCompleted(ByVal state As Object)
            ' With no subscriber, the exported bytes and any error are discarded.
            If (Not (Me.Virmani_Export_ISO_XMLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Virmani_Export_ISO_XMLCompleted(Me, New Virmani_Export_ISO_XMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Virmani_Export_ISO_XMLAsync(ByVal FirmaID As String, ByVal Vrsta As Integer, ByVal sMessage As String)
            Me.Virmani_Export_ISO_XMLAsync(FirmaID, Vrsta, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy delegate setup as the report method. Each operation keeps its own
        ''' three delegates, so calls to different operations do not share callbacks.
        ''' </summary>
        Public Overloads Sub Virmani_Export_ISO_XMLAsync(ByVal FirmaID As String, ByVal Vrsta As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginVirmani_Export_ISO_XMLDelegate Is Nothing) Then
                Me.onBeginVirmani_Export_ISO_XMLDelegate = AddressOf Me.OnBeginVirmani_Export_ISO_XML
            End If
            If (Me.onEndVirmani_Export_ISO_XMLDelegate Is Nothing) Then
                Me.onEndVirmani_Export_ISO_XMLDelegate = AddressOf Me.OnEndVirmani_Export_ISO_XML
            End If
            If (Me.onVirmani_Export_ISO_XMLCompletedDelegate Is Nothing) Then
                Me.onVirmani_Export_ISO_XMLCompletedDelegate = AddressOf Me.OnVirmani_Export_ISO_XMLCompleted
            End If
            Me.InvokeAsync(Me.onBeginVirmani_Export_ISO_XMLDelegate, New Object() {FirmaID, Vrsta, sMessage}, Me.onEndVirmani_Export_ISO_XMLDelegate, Me.onVirmani_Export_ISO_XMLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Calls the channel directly and blocks. Communication or service faults surface as
        ''' exceptions here, not as text in sMessage.
        ''' </summary>
        Public Function Fiskalizacija_GetHistorija(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.Fiskalizacija_GetHistorija
            Return MyBase.Channel.Fiskalizacija_GetHistorija(FirmaID, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' This Begin/End pair is what OnBeginFiskalizacija_GetHistorija and
        ''' OnEndFiskalizacija_GetHistorija call. Changing its signature therefore also affects the
        ''' InvokeAsync path.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFiskalizacija_GetHistorija(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudAlati.ICloudAlati.BeginFiskalizacija_GetHistorija
            Return MyBase.Channel.BeginFiskalizacija_GetHistorija(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFiskalizacija_GetHistorija(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudAlati.ICloudAlati.EndFiskalizacija_GetHistorija
            Return MyBase.Channel.EndFiskalizacija_GetHistorija(sMessage, result)
        End Function
        
        ''' <summary>
        ''' ID is read from index 1 as Integer. The array comes from
        ''' Fiskalizacija_GetHistorijaAsync, whose parameter types keep this cast valid.
        ''' </summary>
        Private Function OnBeginFiskalizacija_GetHistorija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginFiskalizacija_GetHistorija(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndFiskalizacija_GetHistorija(ByVal result As System.IAsyncResult) As Object()
            ' Filled by End through ByRef. If the reply carries no message, it stays Nothing.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndFiskalizacija_GetHistorija(sMessage, result)
            ' Message at 0 and DataSet at 1, the same positions as the other two operations.
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnFiskalizacija_GetHistorijaCompleted(ByVal state As Object)
            ' Nothing is raised unless a handler is attached, so a DataSet received with no
            ' subscriber is lost.
            If (Not (Me.Fiskalizacija_GetHistorijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudAlati.ICloudAlati).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fiskalizacija_GetHistorijaCompleted(Me, New Fiskalizacija_GetHistorijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub Fiskalizacija_GetHistorijaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Fiskalizacija_GetHistorijaAsync(FirmaID, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage here only supplies the outgoing value. The reply's message reaches handlers
        ''' through the completed event's results.
        ''' </summary>
        Public Overloads Sub Fiskalizacija_GetHistorijaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginFiskalizacija_GetHistorijaDelegate Is Nothing) Then
                Me.onBeginFiskalizacija_GetHistorijaDelegate = AddressOf Me.OnBeginFiskalizacija_GetHistorija
            End If
            If (Me.onEndFiskalizacija_GetHistorijaDelegate Is Nothing) Then
                Me.onEndFiskalizacija_GetHistorijaDelegate = AddressOf Me.OnEndFiskalizacija_GetHistorija
            End If
            If (Me.onFiskalizacija_GetHistorijaCompletedDelegate Is Nothing) Then
                Me.onFiskalizacija_GetHistorijaCompletedDelegate = AddressOf Me.OnFiskalizacija_GetHistorijaCompleted
            End If
            Me.InvokeAsync(Me.onBeginFiskalizacija_GetHistorijaDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndFiskalizacija_GetHistorijaDelegate, Me.onFiskalizacija_GetHistorijaCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
