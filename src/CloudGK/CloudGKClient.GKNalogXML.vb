' Forwards operations of a WCF service contract through the proxy's channel, offering each one in
' three styles: a blocking call, a Begin/End pair over IAsyncResult, and an event-based Async
' method. For the event style, the Async method packs its arguments into an Object array and hands
' ClientBase.InvokeAsync three delegates. It creates these on first use and keeps them in instance
' fields. The OnBegin handler unpacks the array by position and calls Begin, the OnEnd handler
' calls End and wraps the single return value in a one-element array, and the OnCompleted handler
' turns the base class's completion arguments into the operation's own event arguments and raises
' the matching Completed event. The array order built in each Async method must match the indices
' read in its OnBegin handler.
Option Strict On
Option Explicit On


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Runs as the completion callback given to InvokeAsync. The base class posts it through an
        ''' AsyncOperation created when the call started, so under a synchronization context such as
        ''' a Windows Forms UI thread the handler runs on that thread.
        ''' </summary>
        Private Sub OnKI_Print_IzvjestajCompleted(ByVal state As Object)
            ' KI_Print_IzvjestajCompletedEvent is the hidden field Visual Basic generates for the
            ' event, and it is Nothing until a handler is added. With no handler, the result and
            ' any Error from the call are dropped without notice.
            If (Not (Me.KI_Print_IzvjestajCompletedEvent) Is Nothing) Then
                ' Option Strict requires the explicit CType on the Object state. The state holds
                ' the base class's completion arguments, since this handler reaches InvokeAsync
                ' only as its completion delegate.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' When the call failed, e.Error carries the exception and e.Results is Nothing, so
                ' handlers must check Error before reading the result.
                RaiseEvent KI_Print_IzvjestajCompleted(Me, New KI_Print_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with no user state, so the completion event reports UserState as
        ''' Nothing. Callers running several overlapping calls of this operation need the other
        ''' overload to tell them apart.
        ''' </summary>
        Public Overloads Sub KI_Print_IzvjestajAsync(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean)
            Me.KI_Print_IzvjestajAsync(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates the three delegates on first use and caches them, so later calls reuse the same
        ''' instances. The method then starts the call and returns at once; the result arrives only
        ''' through KI_Print_IzvjestajCompleted.
        ''' </summary>
        Public Overloads Sub KI_Print_IzvjestajAsync(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal userState As Object)
            If (Me.onBeginKI_Print_IzvjestajDelegate Is Nothing) Then
                Me.onBeginKI_Print_IzvjestajDelegate = AddressOf Me.OnBeginKI_Print_Izvjestaj
            End If
            If (Me.onEndKI_Print_IzvjestajDelegate Is Nothing) Then
                Me.onEndKI_Print_IzvjestajDelegate = AddressOf Me.OnEndKI_Print_Izvjestaj
            End If
            If (Me.onKI_Print_IzvjestajCompletedDelegate Is Nothing) Then
                Me.onKI_Print_IzvjestajCompletedDelegate = AddressOf Me.OnKI_Print_IzvjestajCompleted
            End If
            ' The argument order here fixes the positions the begin delegate reads: Firma at 0
            ' through bPuniPromet at 5. The Date and Boolean values are boxed into the array.
            MyBase.InvokeAsync(Me.onBeginKI_Print_IzvjestajDelegate, New Object() {Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet}, Me.onEndKI_Print_IzvjestajDelegate, Me.onKI_Print_IzvjestajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the six arguments over the proxy's channel and waits for the
        ''' service's DataSet. Communication errors and service faults propagate to the caller as
        ''' exceptions.
        ''' </summary>
        Public Function KI_Print_Usporedba(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KI_Print_Usporedba
            Return MyBase.Channel.KI_Print_Usporedba(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking and returns the channel's IAsyncResult. The callback
        ''' runs when the reply arrives, and asyncState travels on the result. Marked Advanced, so
        ''' editors hide it from the default member list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Print_Usporedba(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Print_Usporedba
            Return MyBase.Channel.BeginKI_Print_Usporedba(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult returned by BeginKI_Print_Usporedba, and rethrows any
        ''' fault from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Print_Usporedba(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKI_Print_Usporedba
            Return MyBase.Channel.EndKI_Print_Usporedba(result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync that unpacks the argument array by position. Example:
        ''' {"A", "B", d1, d2, True, False} reaches the service as Firma "A", Naziv "B", OdDat d1,
        ''' DoDat d2, bKontaNaDrugom True and bPuniPromet False. A mismatch in order or type makes a
        ''' CType throw an InvalidCastException.
        ''' </summary>
        Private Function OnBeginKI_Print_Usporedba(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Naziv As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim bKontaNaDrugom As Boolean = CType(inValues(4),Boolean)
            Dim bPuniPromet As Boolean = CType(inValues(5),Boolean)
            ' callback and asyncState come from InvokeAsync and are passed on unchanged, because
            ' the base class relies on them to route the finished call to the end delegate and
            ' then to the completion handler.
            Return Me.BeginKI_Print_Usporedba(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate: InvokeAsync expects an Object array of outputs, so the single DataSet is
        ''' wrapped as element 0. This array becomes Results on the completion arguments.
        ''' </summary>
        Private Function OnEndKI_Print_Usporedba(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndKI_Print_Usporedba(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises KI_Print_UsporedbaCompleted only when a handler is attached, building its
        ''' arguments from the base class's Results, Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnKI_Print_UsporedbaCompleted(ByVal state As Object)
            If (Not (Me.KI_Print_UsporedbaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KI_Print_UsporedbaCompleted(Me, New KI_Print_UsporedbaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts KI_Print_Usporedba without user state, so the completion event's UserState is
        ''' Nothing.
        ''' </summary>
        Public Overloads Sub KI_Print_UsporedbaAsync(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean)
            Me.KI_Print_UsporedbaAsync(Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Creates this operation's three delegates on the first call only and reuses them
        ''' afterwards. It then hands everything to InvokeAsync, which returns immediately.
        ''' </summary>
        Public Overloads Sub KI_Print_UsporedbaAsync(ByVal Firma As String, ByVal Naziv As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal bKontaNaDrugom As Boolean, ByVal bPuniPromet As Boolean, ByVal userState As Object)
            If (Me.onBeginKI_Print_UsporedbaDelegate Is Nothing) Then
                Me.onBeginKI_Print_UsporedbaDelegate = AddressOf Me.OnBeginKI_Print_Usporedba
            End If
            If (Me.onEndKI_Print_UsporedbaDelegate Is Nothing) Then
                Me.onEndKI_Print_UsporedbaDelegate = AddressOf Me.OnEndKI_Print_Usporedba
            End If
            If (Me.onKI_Print_UsporedbaCompletedDelegate Is Nothing) Then
                Me.onKI_Print_UsporedbaCompletedDelegate = AddressOf Me.OnKI_Print_UsporedbaCompleted
            End If
            ' The six-element array must match the indices read in OnBeginKI_Print_Usporedba. The
            ' base class keeps userState and returns it as UserState in the completed event.
            MyBase.InvokeAsync(Me.onBeginKI_Print_UsporedbaDelegate, New Object() {Firma, Naziv, OdDat, DoDat, bKontaNaDrugom, bPuniPromet}, Me.onEndKI_Print_UsporedbaDelegate, Me.onKI_Print_UsporedbaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's byte array for the given FirmaID, VN, Nalog and
        ''' Godina. The bytes are passed back as received, with no decoding here.
        ''' </summary>
        Public Function GKNalog_ExportXML(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer) As Byte() Implements LineWin.CloudGK.ICloudGK.GKNalog_ExportXML
            Return MyBase.Channel.GKNalog_ExportXML(FirmaID, VN, Nalog, Godina)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GKNalog_ExportXML. It is the lower-level form that
        ''' GKNalog_ExportXMLAsync reaches through its begin delegate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKNalog_ExportXML(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKNalog_ExportXML
            Return MyBase.Channel.BeginGKNalog_ExportXML(FirmaID, VN, Nalog, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginGKNalog_ExportXML and yields its byte array, or throws
        ''' if the call failed.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKNalog_ExportXML(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndGKNalog_ExportXML
            Return MyBase.Channel.EndGKNalog_ExportXML(result)
        End Function
        
        ''' <summary>
        ''' Unpacks four values: three strings at indices 0 to 2 and the Integer Godina at 3.
        ''' GKNalog_ExportXMLAsync boxed Godina as Integer, so the CType unboxes it directly.
        ''' </summary>
        Private Function OnBeginGKNalog_ExportXML(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim Godina As Integer = CType(inValues(3),Integer)
            Return Me.BeginGKNalog_ExportXML(FirmaID, VN, Nalog, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The byte array goes in as one element and is not spread out, so Results has length 1
        ''' with the whole array at index 0.
        ''' </summary>
        Private Function OnEndGKNalog_ExportXML(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndGKNalog_ExportXML(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GKNalog_ExportXMLCompleted if a handler is attached; otherwise the returned bytes
        ''' and any error are discarded.
        ''' </summary>
        Private Sub OnGKNalog_ExportXMLCompleted(ByVal state As Object)
            If (Not (Me.GKNalog_ExportXMLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKNalog_ExportXMLCompleted(Me, New GKNalog_ExportXMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the export with userState Nothing by delegating to the fuller overload.
        ''' </summary>
        Public Overloads Sub GKNalog_ExportXMLAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer)
            Me.GKNalog_ExportXMLAsync(FirmaID, VN, Nalog, Godina, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate setup as the other Async methods. Each operation has its own
        ''' three fields, so handlers of different operations are not mixed.
        ''' </summary>
        Public Overloads Sub GKNalog_ExportXMLAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal Godina As Integer, ByVal userState As Object)
            If (Me.onBeginGKNalog_ExportXMLDelegate Is Nothing) Then
                Me.onBeginGKNalog_ExportXMLDelegate = AddressOf Me.OnBeginGKNalog_ExportXML
            End If
            If (Me.onEndGKNalog_ExportXMLDelegate Is Nothing) Then
                Me.onEndGKNalog_ExportXMLDelegate = AddressOf Me.OnEndGKNalog_ExportXML
            End If
            If (Me.onGKNalog_ExportXMLCompletedDelegate Is Nothing) Then
                Me.onGKNalog_ExportXMLCompletedDelegate = AddressOf Me.OnGKNalog_ExportXMLCompleted
            End If
            ' Example: GKNalogExportXMLAsync("F", "V", "N", 7) packs {"F", "V", "N", 7}, and
            ' OnBeginGKNalog_ExportXML reads Godina back as 7 from index 3.
            MyBase.InvokeAsync(Me.onBeginGKNalog_ExportXMLDelegate, New Object() {FirmaID, VN, Nalog, Godina}, Me.onEndGKNalog_ExportXMLDelegate, Me.onGKNalog_ExportXMLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes only Firma and Naziv and returns the service's bytes unchanged.
        ''' </summary>
        Public Function KI_Export(ByVal Firma As String, ByVal Naziv As String) As Byte() Implements LineWin.CloudGK.ICloudGK.KI_Export
            Return MyBase.Channel.KI_Export(Firma, Naziv)
        End Function
        
        ''' <summary>
        ''' Begin half of the KI_Export pair; the returned IAsyncResult must later go to
        ''' EndKI_Export.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKI_Export(ByVal Firma As String, ByVal Naziv As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKI_Export
            Return MyBase.Channel.BeginKI_Export(Firma, Naziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a KI_Export started with BeginKI_Export and returns its bytes, or throws the
        ''' call's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKI_Export(ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndKI_Export
            Return MyBase.Channel.EndKI_Export(result)
        End Function
        
        ''' <summary>
        ''' Two-element unpacking, with Firma at 0 and Naziv at 1. Both are cast to String, so a
        ''' Nothing entry passes through as Nothing.
        ''' </summary>
        Private Function OnBeginKI_Export(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Naziv As String = CType(inValues(1),String)
            Return Me.BeginKI_Export(Firma, Naziv, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the returned bytes as the single output element that InvokeAsync expects.
        ''' </summary>
        Private Function OnEndKI_Export(ByVal result As System.IAsyncResult) As Object()
            Dim retVal() As Byte = Me.EndKI_Export(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises KI_ExportCompleted for any handlers. With none attached, the result is not kept
        ''' anywhere.
        ''' </summary>
        Private Sub OnKI_ExportCompleted(ByVal state As Object)
            If (Not (Me.KI_ExportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KI_ExportCompleted(Me, New KI_ExportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub KI_ExportAsync(ByVal Firma As String, ByVal Naziv As String)
            Me.KI_ExportAsync(Firma, Naziv, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Builds the delegates once, then starts the call with the two-element array {Firma,
        ''' Naziv}, which matches the indices OnBeginKI_Export reads.
        ''' </summary>
        Public Overloads Sub KI_ExportAsync(ByVal Firma As String, ByVal Naziv As String, ByVal userState As Object)
            If (Me.onBeginKI_ExportDelegate Is Nothing) Then
                Me.onBeginKI_ExportDelegate = AddressOf Me.OnBeginKI_Export
            End If
            If (Me.onEndKI_ExportDelegate Is Nothing) Then
                Me.onEndKI_ExportDelegate = AddressOf Me.OnEndKI_Export
            End If
            If (Me.onKI_ExportCompletedDelegate Is Nothing) Then
                Me.onKI_ExportCompletedDelegate = AddressOf Me.OnKI_ExportCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginKI_ExportDelegate, New Object() {Firma, Naziv}, Me.onEndKI_ExportDelegate, Me.onKI_ExportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends a DataSet and two flags to the service and returns its String
        ''' reply. The DataSet is serialized into the request message, so changes made to it after
        ''' this returns do not reach the service.
        ''' </summary>
        Public Function GKNalog_ImportXML(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean, ByVal ProsireniFormat As Boolean) As String Implements LineWin.CloudGK.ICloudGK.GKNalog_ImportXML
            Return MyBase.Channel.GKNalog_ImportXML(FirmaID, DS, saBrisanjem, ProsireniFormat)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of GKNalog_ImportXML, paired with EndGKNalog_ImportXML.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKNalog_ImportXML(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean, ByVal ProsireniFormat As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKNalog_ImportXML
            Return MyBase.Channel.BeginGKNalog_ImportXML(FirmaID, DS, saBrisanjem, ProsireniFormat, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's String reply for a call begun with BeginGKNalog_ImportXML, or
        ''' throws its fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKNalog_ImportXML(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKNalog_ImportXML
            Return MyBase.Channel.EndGKNalog_ImportXML(result)
        End Function
        
        Private Function OnBeginGKNalog_ImportXML(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' The DataSet travels through the Object array as a reference, so the instance passed
            ' to GKNalog_ImportXMLAsync is the one handed to the channel.
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            Dim saBrisanjem As Boolean = CType(inValues(2),Boolean)
            Dim ProsireniFormat As Boolean = CType(inValues(3),Boolean)
            Return Me.BeginGKNalog_ImportXML(FirmaID, DS, saBrisanjem, ProsireniFormat, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply as element 0 of the outputs.
        ''' </summary>
        Private Function OnEndGKNalog_ImportXML(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndGKNalog_ImportXML(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GKNalog_ImportXMLCompleted when a handler is attached. The reply string reaches
        ''' handlers only through the event arguments.
        ''' </summary>
        Private Sub OnGKNalog_ImportXMLCompleted(ByVal state As Object)
            If (Not (Me.GKNalog_ImportXMLCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKNalog_ImportXMLCompleted(Me, New GKNalog_ImportXMLCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GKNalog_ImportXMLAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean, ByVal ProsireniFormat As Boolean)
            Me.GKNalog_ImportXMLAsync(FirmaID, DS, saBrisanjem, ProsireniFormat, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates in the same way as the other Async methods. The array order
        ''' FirmaID, DS, saBrisanjem, ProsireniFormat must match what OnBeginGKNalog_ImportXML
        ''' reads.
        ''' </summary>
        Public Overloads Sub GKNalog_ImportXMLAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal saBrisanjem As Boolean, ByVal ProsireniFormat As Boolean, ByVal userState As Object)
            If (Me.onBeginGKNalog_ImportXMLDelegate Is Nothing) Then
                Me.onBeginGKNalog_ImportXMLDelegate = AddressOf Me.OnBeginGKNalog_ImportXML
            End If
            If (Me.onEndGKNalog_ImportXMLDelegate Is Nothing) Then
                Me.onEndGKNalog_ImportXMLDelegate = AddressOf Me.OnEndGKNalog_ImportXML
            End If
            If (Me.onGKNalog_ImportXMLCompletedDelegate Is Nothing) Then
                Me.onGKNalog_ImportXMLCompletedDelegate = AddressOf Me.OnGKNalog_ImportXMLCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKNalog_ImportXMLDelegate, New Object() {FirmaID, DS, saBrisanjem, ProsireniFormat}, Me.onEndGKNalog_ImportXMLDelegate, Me.onGKNalog_ImportXMLCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, VN, Nalog and DatNalog and returns the service's Short
        ''' result as it arrives; this method does not interpret the value.
        ''' </summary>
        Public Function GKNalog_ImportXML_ProvjeraPostojanja(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date) As Short Implements LineWin.CloudGK.ICloudGK.GKNalog_ImportXML_ProvjeraPostojanja
            Return MyBase.Channel.GKNalog_ImportXML_ProvjeraPostojanja(FirmaID, VN, Nalog, DatNalog)
        End Function
        
        ''' <summary>
        ''' Begin half of the GKNalog_ImportXML_ProvjeraPostojanja pair, which the event-based form
        ''' uses through its begin delegate.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKNalog_ImportXML_ProvjeraPostojanja(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKNalog_ImportXML_ProvjeraPostojanja
            Return MyBase.Channel.BeginGKNalog_ImportXML_ProvjeraPostojanja(FirmaID, VN, Nalog, DatNalog, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and returns its Short, or throws if the call faulted.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKNalog_ImportXML_ProvjeraPostojanja(ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudGK.ICloudGK.EndGKNalog_ImportXML_ProvjeraPostojanja
            Return MyBase.Channel.EndGKNalog_ImportXML_ProvjeraPostojanja(result)
        End Function
        
        ''' <summary>
        ''' Unpacks three strings and a Date at index 3. The Async method boxed the Date, and CType
        ''' unboxes it under Option Strict.
        ''' </summary>
        Private Function OnBeginGKNalog_ImportXML_ProvjeraPostojanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Return Me.BeginGKNalog_ImportXML_ProvjeraPostojanja(FirmaID, VN, Nalog, DatNalog, callback, asyncState)
        End Function
        
        Private Function OnEndGKNalog_ImportXML_ProvjeraPostojanja(ByVal result As System.IAsyncResult) As Object()
            ' Placing the Short in the Object array boxes it, so completion handlers find a boxed
            ' Short at index 0 of Results.
            Dim retVal As Short = Me.EndGKNalog_ImportXML_ProvjeraPostojanja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises GKNalog_ImportXML_ProvjeraPostojanjaCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnGKNalog_ImportXML_ProvjeraPostojanjaCompleted(ByVal state As Object)
            If (Not (Me.GKNalog_ImportXML_ProvjeraPostojanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent GKNalog_ImportXML_ProvjeraPostojanjaCompleted(Me, New GKNalog_ImportXML_ProvjeraPostojanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub GKNalog_ImportXML_ProvjeraPostojanjaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date)
            Me.GKNalog_ImportXML_ProvjeraPostojanjaAsync(FirmaID, VN, Nalog, DatNalog, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking after making sure its three delegates exist. The result
        ''' and any error arrive later through the Completed event, with userState returned as
        ''' UserState.
        ''' </summary>
        Public Overloads Sub GKNalog_ImportXML_ProvjeraPostojanjaAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal userState As Object)
            If (Me.onBeginGKNalog_ImportXML_ProvjeraPostojanjaDelegate Is Nothing) Then
                Me.onBeginGKNalog_ImportXML_ProvjeraPostojanjaDelegate = AddressOf Me.OnBeginGKNalog_ImportXML_ProvjeraPostojanja
            End If
            If (Me.onEndGKNalog_ImportXML_ProvjeraPostojanjaDelegate Is Nothing) Then
                Me.onEndGKNalog_ImportXML_ProvjeraPostojanjaDelegate = AddressOf Me.OnEndGKNalog_ImportXML_ProvjeraPostojanja
            End If
            If (Me.onGKNalog_ImportXML_ProvjeraPostojanjaCompletedDelegate Is Nothing) Then
                Me.onGKNalog_ImportXML_ProvjeraPostojanjaCompletedDelegate = AddressOf Me.OnGKNalog_ImportXML_ProvjeraPostojanjaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginGKNalog_ImportXML_ProvjeraPostojanjaDelegate, New Object() {FirmaID, VN, Nalog, DatNalog}, Me.onEndGKNalog_ImportXML_ProvjeraPostojanjaDelegate, Me.onGKNalog_ImportXML_ProvjeraPostojanjaCompletedDelegate, userState)
        End Sub
        
    End Class
    
End Namespace
