' Wraps remote operations of the service contract in three calling styles: a blocking call, a
' Begin/End pair and an event-based Async method. Every style ends in a contract member that
' passes a request object to MyBase.Channel. The flat-parameter overloads only pack their
' arguments into that request and split the response into a return value and a ByRef result. The
' event-based path runs through ClientBase.InvokeAsync, which calls the private OnBegin helper,
' then the OnEnd helper, and finally the Completed helper that raises the matching event. Each
' operation keeps three delegate fields, created on first async use and reused after that.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Contract-level member, hidden from IntelliSense by the attribute. It forwards the whole
        ''' request message to the channel unchanged, so any exception the channel throws reaches
        ''' the caller as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ArtikalInfo_Datumi_ZaPripremniCjen(ByVal request As LineWin.CloudRMServisi.ArtikalInfoCjenikReq) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.ArtikalInfo_Datumi_ZaPripremniCjen
            Return MyBase.Channel.ArtikalInfo_Datumi_ZaPripremniCjen(request)
        End Function
        
        ''' <summary>
        ''' Blocking convenience overload. It builds an ArtikalInfoCjenikReq from the five
        ''' arguments, sends it, and splits the ServisiResponseDT: the sOdgovor text goes back
        ''' through the ByRef parameter and the XDT table is the return value.
        ''' </summary>
        Public Function ArtikalInfo_Datumi_ZaPripremniCjen(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal OdDat As Date, ByVal DoDat As Date, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.ArtikalInfoCjenikReq = New LineWin.CloudRMServisi.ArtikalInfoCjenikReq()
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.Juzer = Juzer
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            ' Calling through the interface reaches the contract member above, which does the
            ' channel call, rather than any overload with flat parameters.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).ArtikalInfo_Datumi_ZaPripremniCjen(inValue)
            ' The ByRef result is assigned before the return, so after a normal return the
            ' caller's variable holds the response text next to the returned table.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking and returns the IAsyncResult. The callback runs when
        ''' the call finishes, and asyncState comes back on that result. Each Begin must be paired
        ''' with the End member on the same client to collect the response or its exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginArtikalInfo_Datumi_ZaPripremniCjen(ByVal request As LineWin.CloudRMServisi.ArtikalInfoCjenikReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi.ICloudRMServisi.BeginArtikalInfo_Datumi_ZaPripremniCjen
            Return MyBase.Channel.BeginArtikalInfo_Datumi_ZaPripremniCjen(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload. It packs the same five fields into a request, just as the blocking
        ''' overload does, and starts the call through the contract member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginArtikalInfo_Datumi_ZaPripremniCjen(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal OdDat As Date, ByVal DoDat As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ArtikalInfoCjenikReq = New LineWin.CloudRMServisi.ArtikalInfoCjenikReq()
            inValue.FirmaID = FirmaID
            inValue.Sifra = Sifra
            inValue.Juzer = Juzer
            inValue.OdDat = OdDat
            inValue.DoDat = DoDat
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginArtikalInfo_Datumi_ZaPripremniCjen(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the response for a Begin call. If the call has not finished yet, this waits for
        ''' it, and any error from the call is thrown here instead of at Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndArtikalInfo_Datumi_ZaPripremniCjen(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndArtikalInfo_Datumi_ZaPripremniCjen
            Return MyBase.Channel.EndArtikalInfo_Datumi_ZaPripremniCjen(result)
        End Function
        
        ''' <summary>
        ''' Flat End overload. It splits the response the same way as the blocking overload: the
        ''' text goes out through sOdgovor and the table is the return value.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndArtikalInfo_Datumi_ZaPripremniCjen(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndArtikalInfo_Datumi_ZaPripremniCjen(result)
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the argument array built in the Async method. The positions
        ''' must match that array: 0 FirmaID, 1 Sifra, 2 Juzer, 3 OdDat, 4 DoDat. Under Option
        ''' Strict, a value of the wrong type at a position throws InvalidCastException when it is
        ''' unboxed.
        ''' </summary>
        Private Function OnBeginArtikalInfo_Datumi_ZaPripremniCjen(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sifra As String = CType(inValues(1),String)
            Dim Juzer As System.Guid = CType(inValues(2),System.Guid)
            Dim OdDat As Date = CType(inValues(3),Date)
            Dim DoDat As Date = CType(inValues(4),Date)
            Return Me.BeginArtikalInfo_Datumi_ZaPripremniCjen(FirmaID, Sifra, Juzer, OdDat, DoDat, callback, asyncState)
        End Function
        
        Private Function OnEndArtikalInfo_Datumi_ZaPripremniCjen(ByVal result As System.IAsyncResult) As Object()
            ' The default value (Nothing for String) only gives the variable a value before it is
            ' passed ByRef; the End call overwrites it.
            Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataTable = Me.EndArtikalInfo_Datumi_ZaPripremniCjen(result, sOdgovor)
            ' The order of this array is the order of e.Results in the Completed helper: index 0
            ' holds the response text and index 1 holds the table.
            Return New Object() {sOdgovor, retVal}
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this with its InvokeAsyncCompletedEventArgs as state. The call is
        ''' posted through the AsyncOperation captured when the Async method ran, so handlers run on
        ''' that synchronization context, for example the UI thread of a forms app.
        ''' </summary>
        Private Sub OnArtikalInfo_Datumi_ZaPripremniCjenCompleted(ByVal state As Object)
            ' ArtikalInfo_Datumi_ZaPripremniCjenCompletedEvent is the hidden backing field Visual
            ' Basic creates for the event. Checking it skips the cast and the new args object when
            ' no handler is attached.
            If (Not (Me.ArtikalInfo_Datumi_ZaPripremniCjenCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' event-args type. A handler should check Error before it reads the results.
                RaiseEvent ArtikalInfo_Datumi_ZaPripremniCjenCompleted(Me, New LineWin.CloudRMServisi.ArtikalInfo_Datumi_ZaPripremniCjenCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the operation with no user state. Handlers then see Nothing as UserState, so they
        ''' cannot tell overlapping calls apart by that value.
        ''' </summary>
        Public Overloads Sub ArtikalInfo_Datumi_ZaPripremniCjenAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal OdDat As Date, ByVal DoDat As Date)
            Me.ArtikalInfo_Datumi_ZaPripremniCjenAsync(FirmaID, Sifra, Juzer, OdDat, DoDat, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based entry point. It returns at once, and the outcome arrives only through the
        ''' ArtikalInfo_Datumi_ZaPripremniCjenCompleted event.
        ''' </summary>
        Public Overloads Sub ArtikalInfo_Datumi_ZaPripremniCjenAsync(ByVal FirmaID As String, ByVal Sifra As String, ByVal Juzer As System.Guid, ByVal OdDat As Date, ByVal DoDat As Date, ByVal userState As Object)
            ' The three delegates are created on the first call and stored on this client, so
            ' later calls reuse them instead of allocating new ones.
            If (Me.onBeginArtikalInfo_Datumi_ZaPripremniCjenDelegate Is Nothing) Then
                Me.onBeginArtikalInfo_Datumi_ZaPripremniCjenDelegate = AddressOf Me.OnBeginArtikalInfo_Datumi_ZaPripremniCjen
            End If
            If (Me.onEndArtikalInfo_Datumi_ZaPripremniCjenDelegate Is Nothing) Then
                Me.onEndArtikalInfo_Datumi_ZaPripremniCjenDelegate = AddressOf Me.OnEndArtikalInfo_Datumi_ZaPripremniCjen
            End If
            If (Me.onArtikalInfo_Datumi_ZaPripremniCjenCompletedDelegate Is Nothing) Then
                Me.onArtikalInfo_Datumi_ZaPripremniCjenCompletedDelegate = AddressOf Me.OnArtikalInfo_Datumi_ZaPripremniCjenCompleted
            End If
            ' The five arguments are boxed into the array in the order the OnBegin helper reads
            ' them back. Changing the order here without changing it there would mix up the fields
            ' or fail the casts.
            MyBase.InvokeAsync(Me.onBeginArtikalInfo_Datumi_ZaPripremniCjenDelegate, New Object() {FirmaID, Sifra, Juzer, OdDat, DoDat}, Me.onEndArtikalInfo_Datumi_ZaPripremniCjenDelegate, Me.onArtikalInfo_Datumi_ZaPripremniCjenCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Operations from here on share the ServisiRequest message (FirmaID plus a DataTable) and
        ''' the ServisiResponse message (odgovor plus SMessgae). This member forwards such a request
        ''' to the channel's SkladCijene_Servis_KopirajCijene operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SkladCijene_Servis_KopirajCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SkladCijene_Servis_KopirajCijene
            Return MyBase.Channel.SkladCijene_Servis_KopirajCijene(request)
        End Function
        
        ''' <summary>
        ''' The response is split the other way round from the ArtikalInfo overload: the integer
        ''' odgovor goes out through the ByRef parameter and the SMessgae text is the return value.
        ''' </summary>
        Public Function SkladCijene_Servis_KopirajCijene(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            ' The caller's DataTable goes into the request by reference, and the channel
            ' serializes it when the message is sent.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SkladCijene_Servis_KopirajCijene(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_KopirajCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi.ICloudRMServisi.BeginSkladCijene_Servis_KopirajCijene
            Return MyBase.Channel.BeginSkladCijene_Servis_KopirajCijene(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload. It wraps FirmaID and the table in a ServisiRequest and starts the
        ''' call through the contract member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_KopirajCijene(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSkladCijene_Servis_KopirajCijene(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_KopirajCijene(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSkladCijene_Servis_KopirajCijene
            Return MyBase.Channel.EndSkladCijene_Servis_KopirajCijene(result)
        End Function
        
        ''' <summary>
        ''' Collects a KopirajCijene call started with Begin. It waits if the call is still running,
        ''' then splits the response: odgovor goes out and the text is returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_KopirajCijene(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSkladCijene_Servis_KopirajCijene(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID and index 1 is the table, in the order the Async method builds the
        ''' array. A Nothing table passes the cast and is sent as Nothing.
        ''' </summary>
        Private Function OnBeginSkladCijene_Servis_KopirajCijene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSkladCijene_Servis_KopirajCijene(FirmaID, xDT, callback, asyncState)
        End Function
        
        Private Function OnEndSkladCijene_Servis_KopirajCijene(ByVal result As System.IAsyncResult) As Object()
            ' The default Integer value is 0. The End call replaces it before it is packed.
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndSkladCijene_Servis_KopirajCijene(result, odgovor)
            ' Here the integer odgovor is at index 0 and the message text at index 1 of e.Results.
            ' That is the opposite of the ArtikalInfo helper, where the text comes first.
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the context captured by InvokeAsync. It raises the event only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnSkladCijene_Servis_KopirajCijeneCompleted(ByVal state As Object)
            If (Not (Me.SkladCijene_Servis_KopirajCijeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent SkladCijene_Servis_KopirajCijeneCompleted(Me, New LineWin.CloudRMServisi.SkladCijene_Servis_KopirajCijeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SkladCijene_Servis_KopirajCijeneAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.SkladCijene_Servis_KopirajCijeneAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three KopirajCijene delegates on first use, then queues the call. The
        ''' outcome arrives only through SkladCijene_Servis_KopirajCijeneCompleted.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_KopirajCijeneAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSkladCijene_Servis_KopirajCijeneDelegate Is Nothing) Then
                Me.onBeginSkladCijene_Servis_KopirajCijeneDelegate = AddressOf Me.OnBeginSkladCijene_Servis_KopirajCijene
            End If
            If (Me.onEndSkladCijene_Servis_KopirajCijeneDelegate Is Nothing) Then
                Me.onEndSkladCijene_Servis_KopirajCijeneDelegate = AddressOf Me.OnEndSkladCijene_Servis_KopirajCijene
            End If
            If (Me.onSkladCijene_Servis_KopirajCijeneCompletedDelegate Is Nothing) Then
                Me.onSkladCijene_Servis_KopirajCijeneCompletedDelegate = AddressOf Me.OnSkladCijene_Servis_KopirajCijeneCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSkladCijene_Servis_KopirajCijeneDelegate, New Object() {FirmaID, xDT}, Me.onEndSkladCijene_Servis_KopirajCijeneDelegate, Me.onSkladCijene_Servis_KopirajCijeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same message shapes as KopirajCijene. Only the contract operation invoked on the channel
        ''' differs, so the table is sent to SkladCijene_Servis_Marza.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SkladCijene_Servis_Marza(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SkladCijene_Servis_Marza
            Return MyBase.Channel.SkladCijene_Servis_Marza(request)
        End Function
        
        ''' <summary>
        ''' Blocking Marza call. It returns SMessgae and sets odgovor from the same ServisiResponse
        ''' fields.
        ''' </summary>
        Public Function SkladCijene_Servis_Marza(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SkladCijene_Servis_Marza(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_Marza(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi.ICloudRMServisi.BeginSkladCijene_Servis_Marza
            Return MyBase.Channel.BeginSkladCijene_Servis_Marza(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload for Marza. The request is packed exactly as in the blocking
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_Marza(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSkladCijene_Servis_Marza(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_Marza(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSkladCijene_Servis_Marza
            Return MyBase.Channel.EndSkladCijene_Servis_Marza(result)
        End Function
        
        ''' <summary>
        ''' Collects a Marza call started with Begin, waiting if the call is still running, and
        ''' splits the response into odgovor and the returned text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_Marza(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSkladCijene_Servis_Marza(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Unpacks the two-element array that SkladCijene_Servis_MarzaAsync builds, then starts the
        ''' call through the flat Begin overload.
        ''' </summary>
        Private Function OnBeginSkladCijene_Servis_Marza(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSkladCijene_Servis_Marza(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs odgovor first and the text second. The Completed event args get that same order
        ''' through e.Results.
        ''' </summary>
        Private Function OnEndSkladCijene_Servis_Marza(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndSkladCijene_Servis_Marza(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SkladCijene_Servis_MarzaCompleted on the captured context only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnSkladCijene_Servis_MarzaCompleted(ByVal state As Object)
            If (Not (Me.SkladCijene_Servis_MarzaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent SkladCijene_Servis_MarzaCompleted(Me, New LineWin.CloudRMServisi.SkladCijene_Servis_MarzaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SkladCijene_Servis_MarzaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.SkladCijene_Servis_MarzaAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each operation has its own delegate fields, so starting Marza does not touch the cached
        ''' delegates of the other operations.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_MarzaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSkladCijene_Servis_MarzaDelegate Is Nothing) Then
                Me.onBeginSkladCijene_Servis_MarzaDelegate = AddressOf Me.OnBeginSkladCijene_Servis_Marza
            End If
            If (Me.onEndSkladCijene_Servis_MarzaDelegate Is Nothing) Then
                Me.onEndSkladCijene_Servis_MarzaDelegate = AddressOf Me.OnEndSkladCijene_Servis_Marza
            End If
            If (Me.onSkladCijene_Servis_MarzaCompletedDelegate Is Nothing) Then
                Me.onSkladCijene_Servis_MarzaCompletedDelegate = AddressOf Me.OnSkladCijene_Servis_MarzaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSkladCijene_Servis_MarzaDelegate, New Object() {FirmaID, xDT}, Me.onEndSkladCijene_Servis_MarzaDelegate, Me.onSkladCijene_Servis_MarzaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a ServisiRequest to the channel's SkladCijene_Servis_PromjenaCijene operation,
        ''' using the same shared message shapes as the operations above.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SkladCijene_Servis_PromjenaCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SkladCijene_Servis_PromjenaCijene
            Return MyBase.Channel.SkladCijene_Servis_PromjenaCijene(request)
        End Function
        
        ''' <summary>
        ''' Blocking PromjenaCijene call. The integer goes out through odgovor and SMessgae is
        ''' returned.
        ''' </summary>
        Public Function SkladCijene_Servis_PromjenaCijene(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SkladCijene_Servis_PromjenaCijene(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_PromjenaCijene(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi.ICloudRMServisi.BeginSkladCijene_Servis_PromjenaCijene
            Return MyBase.Channel.BeginSkladCijene_Servis_PromjenaCijene(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat Begin overload for PromjenaCijene. It packs the request and starts the call through
        ''' the contract member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_PromjenaCijene(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginSkladCijene_Servis_PromjenaCijene(inValue, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_PromjenaCijene(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndSkladCijene_Servis_PromjenaCijene
            Return MyBase.Channel.EndSkladCijene_Servis_PromjenaCijene(result)
        End Function
        
        ''' <summary>
        ''' Collects a PromjenaCijene call started with Begin and splits the response into odgovor
        ''' and the returned text.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EndSkladCijene_Servis_PromjenaCijene(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).EndSkladCijene_Servis_PromjenaCijene(result)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Reads FirmaID from index 0 and the table from index 1 of the array built in
        ''' SkladCijene_Servis_PromjenaCijeneAsync.
        ''' </summary>
        Private Function OnBeginSkladCijene_Servis_PromjenaCijene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim xDT As System.Data.DataTable = CType(inValues(1),System.Data.DataTable)
            Return Me.BeginSkladCijene_Servis_PromjenaCijene(FirmaID, xDT, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {odgovor, text}. The Completed event sees these values as e.Results.
        ''' </summary>
        Private Function OnEndSkladCijene_Servis_PromjenaCijene(ByVal result As System.IAsyncResult) As Object()
            Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim retVal As String = Me.EndSkladCijene_Servis_PromjenaCijene(result, odgovor)
            Return New Object() {odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises SkladCijene_Servis_PromjenaCijeneCompleted with the results, error, cancel flag
        ''' and user state copied from the InvokeAsync args.
        ''' </summary>
        Private Sub OnSkladCijene_Servis_PromjenaCijeneCompleted(ByVal state As Object)
            If (Not (Me.SkladCijene_Servis_PromjenaCijeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent SkladCijene_Servis_PromjenaCijeneCompleted(Me, New LineWin.CloudRMServisi.SkladCijene_Servis_PromjenaCijeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub SkladCijene_Servis_PromjenaCijeneAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
            Me.SkladCijene_Servis_PromjenaCijeneAsync(FirmaID, xDT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the three PromjenaCijene delegates on first use and queues the call, which is
        ''' reported only through the Completed event.
        ''' </summary>
        Public Overloads Sub SkladCijene_Servis_PromjenaCijeneAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
            If (Me.onBeginSkladCijene_Servis_PromjenaCijeneDelegate Is Nothing) Then
                Me.onBeginSkladCijene_Servis_PromjenaCijeneDelegate = AddressOf Me.OnBeginSkladCijene_Servis_PromjenaCijene
            End If
            If (Me.onEndSkladCijene_Servis_PromjenaCijeneDelegate Is Nothing) Then
                Me.onEndSkladCijene_Servis_PromjenaCijeneDelegate = AddressOf Me.OnEndSkladCijene_Servis_PromjenaCijene
            End If
            If (Me.onSkladCijene_Servis_PromjenaCijeneCompletedDelegate Is Nothing) Then
                Me.onSkladCijene_Servis_PromjenaCijeneCompletedDelegate = AddressOf Me.OnSkladCijene_Servis_PromjenaCijeneCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginSkladCijene_Servis_PromjenaCijeneDelegate, New Object() {FirmaID, xDT}, Me.onEndSkladCijene_Servis_PromjenaCijeneDelegate, Me.onSkladCijene_Servis_PromjenaCijeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a ServisiRequest to the channel's SkladCijene_Servis_MinMarza operation, with
        ''' the same message shapes as the other SkladCijene operations.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function SkladCijene_Servis_MinMarza(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.SkladCijene_Servis_MinMarza
            Return MyBase.Channel.SkladCijene_Servis_MinMarza(request)
        End Function
        
        ''' <summary>
        ''' Blocking MinMarza call. It fills the request from FirmaID and the table, then returns
        ''' SMessgae and sets odgovor.
        ''' </summary>
        Public Function SkladCijene_Servis_MinMarza(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.OutAttribute()> ByRef odgovor As Integer) As String
            Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
            inValue.FirmaID = FirmaID
            inValue.xDT = xDT
            Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).SkladCijene_Servis_MinMarza(inValue)
            odgovor = retVal.odgovor
            Return retVal.SMessgae
        End Function
        
        ''' <summary>
        ''' Starts MinMarza on the channel and returns at once. The response or error must be
        ''' collected with the matching End member on this same client.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function BeginSkladCijene_Servis_MinMarza(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements CloudRMServisi.ICloudRMServisi.BeginSkladCijene_Servis_MinMarza
            Return MyBase.Channel.BeginSkladCijene_Servis_MinMarza(request, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
