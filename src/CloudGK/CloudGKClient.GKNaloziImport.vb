' Forwards CloudGK service operations to the WCF channel, each in three shapes: a blocking call, a
' Begin/End pair on the channel's asynchronous pattern, and an event-based Async method. Each
' Async method gives ClientBase.InvokeAsync three delegates. OnBegin unpacks an object array into
' typed arguments and calls Begin. OnEnd calls End and packs the return value and any ByRef output
' into an object array. OnCompleted wraps that outcome in event args and raises the Completed
' event. The delegates are kept in per-instance fields that are filled on first use, and each
' Async method's argument array must match the indexes its OnBegin reads.
Imports System.ComponentModel
Imports System.ServiceModel


Namespace CloudGK
Partial Public Class CloudGKClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
    Implements LineWin.CloudGK.ICloudGK

    ''' <summary>
    ''' InvokeAsync calls this when the operation finishes, and state is the
    ''' InvokeAsyncCompletedEventArgs the base class built. Checking the hidden
    ''' ProvjereKnjizenja_RM_GKCompletedEvent backing field lets the method skip the cast and the
    ''' new event args when no handler is attached.
    ''' </summary>
    Private Sub OnProvjereKnjizenja_RM_GKCompleted(ByVal state As Object)
        If (Not (Me.ProvjereKnjizenja_RM_GKCompletedEvent) Is Nothing) Then
            ' The cast matches what InvokeAsync hands to its completion delegate. Results, Error,
            ' Cancelled and UserState are then copied unchanged, so a service failure reaches
            ' handlers only through Error.
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent ProvjereKnjizenja_RM_GKCompleted(Me, New ProvjereKnjizenja_RM_GKCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Overload with no user state: userState becomes Nothing, so handlers cannot tell concurrent
    ''' calls apart by e.UserState.
    ''' </summary>
    Public Sub ProvjereKnjizenja_RM_GKAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal sMessage As String)
        Me.ProvjereKnjizenja_RM_GKAsync(FirmaID, Godina, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the call and returns at once. The outcome is delivered later by
    ''' OnProvjereKnjizenja_RM_GKCompleted through the ProvjereKnjizenja_RM_GKCompleted event.
    ''' </summary>
    Public Sub ProvjereKnjizenja_RM_GKAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal sMessage As String, ByVal userState As Object)
        ' Each delegate is created only while its field is Nothing, so repeated calls on one
        ' client reuse the same delegate instances instead of allocating new ones every time.
        If (Me.onBeginProvjereKnjizenja_RM_GKDelegate Is Nothing) Then
            Me.onBeginProvjereKnjizenja_RM_GKDelegate = AddressOf Me.OnBeginProvjereKnjizenja_RM_GK
        End If
        If (Me.onEndProvjereKnjizenja_RM_GKDelegate Is Nothing) Then
            Me.onEndProvjereKnjizenja_RM_GKDelegate = AddressOf Me.OnEndProvjereKnjizenja_RM_GK
        End If
        If (Me.onProvjereKnjizenja_RM_GKCompletedDelegate Is Nothing) Then
            Me.onProvjereKnjizenja_RM_GKCompletedDelegate = AddressOf Me.OnProvjereKnjizenja_RM_GKCompleted
        End If
        ' The array order FirmaID, Godina, sMessage is the order the begin delegate must read by
        ' index. Godina is boxed as an Integer here.
        MyBase.InvokeAsync(Me.onBeginProvjereKnjizenja_RM_GKDelegate, New Object() {FirmaID, Godina, sMessage}, Me.onEndProvjereKnjizenja_RM_GKDelegate, Me.onProvjereKnjizenja_RM_GKCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call that returns whatever string the service sends back. Communication or fault
    ''' exceptions from the channel propagate straight to the caller.
    ''' </summary>
    Public Function GK_KompenzacijskiNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As String, ByVal TipPartnera As String) As String Implements LineWin.CloudGK.ICloudGK.GK_KompenzacijskiNalog
        Return MyBase.Channel.GK_KompenzacijskiNalog(FirmaID, VN, NALOG, DatNalog, TipPartnera)
    End Function

    ''' <summary>
    ''' Hidden from IntelliSense by default. It forwards to the channel's asynchronous pattern, and
    ''' each Begin must be paired with one End call on the IAsyncResult it returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginGK_KompenzacijskiNalog(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As String, ByVal TipPartnera As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_KompenzacijskiNalog
        Return MyBase.Channel.BeginGK_KompenzacijskiNalog(FirmaID, VN, NALOG, DatNalog, TipPartnera, callback, asyncState)
    End Function

    ''' <summary>
    ''' Blocks until the call started by BeginGK_KompenzacijskiNalog finishes and rethrows any error
    ''' from it. result must be the IAsyncResult that Begin returned.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndGK_KompenzacijskiNalog(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGK_KompenzacijskiNalog
        Return MyBase.Channel.EndGK_KompenzacijskiNalog(result)
    End Function

    ''' <summary>
    ''' Unpacks the five arguments in the order GK_KompenzacijskiNalogAsync packed them: index 0 is
    ''' FirmaID, 1 is VN, 2 is NALOG, 3 is DatNalog and 4 is TipPartnera. All five are strings, so
    ''' DatNalog travels as text here, unlike the Date that OmoguciWebLinkNalog takes.
    ''' </summary>
    Private Function OnBeginGK_KompenzacijskiNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim VN As String = CType(inValues(1), String)
        Dim NALOG As String = CType(inValues(2), String)
        Dim DatNalog As String = CType(inValues(3), String)
        Dim TipPartnera As String = CType(inValues(4), String)
        Return Me.BeginGK_KompenzacijskiNalog(FirmaID, VN, NALOG, DatNalog, TipPartnera, callback, asyncState)
    End Function

    ''' <summary>
    ''' InvokeAsync calls this once the channel signals completion. It wraps the single string
    ''' return in a one-element array that becomes e.Results, with the string at index 0. If End
    ''' throws, InvokeAsync catches the exception and passes it to the completed callback as
    ''' e.Error.
    ''' </summary>
    Private Function OnEndGK_KompenzacijskiNalog(ByVal result As System.IAsyncResult) As Object()
        Dim GK_KompenzacijskiNalogRet As String
        GK_KompenzacijskiNalogRet = Me.EndGK_KompenzacijskiNalog(result)
        Return New Object() {GK_KompenzacijskiNalogRet}
    End Function

    ''' <summary>
    ''' Raises GK_KompenzacijskiNalogCompleted only when a handler is attached. It copies Results,
    ''' Error, Cancelled and UserState from the base class args into this operation's own event args
    ''' type.
    ''' </summary>
    Private Sub OnGK_KompenzacijskiNalogCompleted(ByVal state As Object)
        If (Not (Me.GK_KompenzacijskiNalogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GK_KompenzacijskiNalogCompleted(Me, New GK_KompenzacijskiNalogCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Forwards with a Nothing user state.
    ''' </summary>
    Public Sub GK_KompenzacijskiNalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As String, ByVal TipPartnera As String)
        Me.GK_KompenzacijskiNalogAsync(FirmaID, VN, NALOG, DatNalog, TipPartnera, Nothing)
    End Sub

    ''' <summary>
    ''' Same lazy delegate setup as the other Async methods. The five-element array built at the end
    ''' reaches OnBeginGK_KompenzacijskiNalog unchanged as inValues.
    ''' </summary>
    Public Sub GK_KompenzacijskiNalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DatNalog As String, ByVal TipPartnera As String, ByVal userState As Object)
        If (Me.onBeginGK_KompenzacijskiNalogDelegate Is Nothing) Then
            Me.onBeginGK_KompenzacijskiNalogDelegate = AddressOf Me.OnBeginGK_KompenzacijskiNalog
        End If
        If (Me.onEndGK_KompenzacijskiNalogDelegate Is Nothing) Then
            Me.onEndGK_KompenzacijskiNalogDelegate = AddressOf Me.OnEndGK_KompenzacijskiNalog
        End If
        If (Me.onGK_KompenzacijskiNalogCompletedDelegate Is Nothing) Then
            Me.onGK_KompenzacijskiNalogCompletedDelegate = AddressOf Me.OnGK_KompenzacijskiNalogCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGK_KompenzacijskiNalogDelegate, New Object() {FirmaID, VN, NALOG, DatNalog, TipPartnera}, Me.onEndGK_KompenzacijskiNalogDelegate, Me.onGK_KompenzacijskiNalogCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Sends FirmaID and the whole DataSet in one blocking call and returns the service's string
    ''' reply. The DataSet is serialized into the request, so its size drives the message size.
    ''' </summary>
    Public Function GKNalozi_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudGK.ICloudGK.GKNalozi_ImportExcel
        Return MyBase.Channel.GKNalozi_ImportExcel(FirmaID, DS)
    End Function

    ''' <summary>
    ''' Channel-level asynchronous start. The DataSet is read when the request is sent, so changing
    ''' it before the call completes can affect what is transmitted.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginGKNalozi_ImportExcel(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGKNalozi_ImportExcel
        Return MyBase.Channel.BeginGKNalozi_ImportExcel(FirmaID, DS, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the call started by BeginGKNalozi_ImportExcel and returns its string, rethrowing
    ''' any error from the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndGKNalozi_ImportExcel(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndGKNalozi_ImportExcel
        Return MyBase.Channel.EndGKNalozi_ImportExcel(result)
    End Function

    ''' <summary>
    ''' Index 0 holds FirmaID and index 1 holds the DataSet, matching the two-element array built in
    ''' GKNalozi_ImportExcelAsync. A Nothing DataSet passes the CType and goes to the channel as
    ''' Nothing.
    ''' </summary>
    Private Function OnBeginGKNalozi_ImportExcel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim DS As System.Data.DataSet = CType(inValues(1), System.Data.DataSet)
        Return Me.BeginGKNalozi_ImportExcel(FirmaID, DS, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the string reply at index 0 of the results array handed to
    ''' OnGKNalozi_ImportExcelCompleted.
    ''' </summary>
    Private Function OnEndGKNalozi_ImportExcel(ByVal result As System.IAsyncResult) As Object()
        Dim GKNalozi_ImportExcelRet As String
        GKNalozi_ImportExcelRet = Me.EndGKNalozi_ImportExcel(result)
        Return New Object() {GKNalozi_ImportExcelRet}
    End Function

    ''' <summary>
    ''' Skips all work when no handler is attached to GKNalozi_ImportExcelCompleted. Otherwise it
    ''' forwards the base args' fields into the typed event args.
    ''' </summary>
    Private Sub OnGKNalozi_ImportExcelCompleted(ByVal state As Object)
        If (Not (Me.GKNalozi_ImportExcelCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GKNalozi_ImportExcelCompleted(Me, New GKNalozi_ImportExcelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub GKNalozi_ImportExcelAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
        Me.GKNalozi_ImportExcelAsync(FirmaID, DS, Nothing)
    End Sub

    ''' <summary>
    ''' Creates the three delegates once per client instance, then starts the call. Completion
    ''' arrives through GKNalozi_ImportExcelCompleted.
    ''' </summary>
    Public Sub GKNalozi_ImportExcelAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
        If (Me.onBeginGKNalozi_ImportExcelDelegate Is Nothing) Then
            Me.onBeginGKNalozi_ImportExcelDelegate = AddressOf Me.OnBeginGKNalozi_ImportExcel
        End If
        If (Me.onEndGKNalozi_ImportExcelDelegate Is Nothing) Then
            Me.onEndGKNalozi_ImportExcelDelegate = AddressOf Me.OnEndGKNalozi_ImportExcel
        End If
        If (Me.onGKNalozi_ImportExcelCompletedDelegate Is Nothing) Then
            Me.onGKNalozi_ImportExcelCompletedDelegate = AddressOf Me.OnGKNalozi_ImportExcelCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGKNalozi_ImportExcelDelegate, New Object() {FirmaID, DS}, Me.onEndGKNalozi_ImportExcelDelegate, Me.onGKNalozi_ImportExcelCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Besides the Decimal result, the service can write a message back through the ByRef sMessage,
    ''' so the caller's variable may hold a different value after the call.
    ''' </summary>
    Public Function Partner_ProsjecniDaniKasnjenja(ByVal FirmaID As String, ByVal PartnerID As String, ByRef sMessage As String) As Decimal Implements LineWin.CloudGK.ICloudGK.Partner_ProsjecniDaniKasnjenja
        Return MyBase.Channel.Partner_ProsjecniDaniKasnjenja(FirmaID, PartnerID, sMessage)
    End Function

    ''' <summary>
    ''' The outgoing sMessage value is sent here. The service's reply value for it comes back
    ''' through the ByRef sMessage of EndPartner_ProsjecniDaniKasnjenja.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPartner_ProsjecniDaniKasnjenja(ByVal FirmaID As String, ByVal PartnerID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginPartner_ProsjecniDaniKasnjenja
        Return MyBase.Channel.BeginPartner_ProsjecniDaniKasnjenja(FirmaID, PartnerID, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the Decimal and fills sMessage from the completed call. result must come from
    ''' BeginPartner_ProsjecniDaniKasnjenja.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPartner_ProsjecniDaniKasnjenja(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Decimal Implements LineWin.CloudGK.ICloudGK.EndPartner_ProsjecniDaniKasnjenja
        Return MyBase.Channel.EndPartner_ProsjecniDaniKasnjenja(sMessage, result)
    End Function

    ''' <summary>
    ''' sMessage is copied into a local before the ByRef call, so even if Begin writes to it, the
    ''' array slot supplied by InvokeAsync stays unchanged.
    ''' </summary>
    Private Function OnBeginPartner_ProsjecniDaniKasnjenja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim PartnerID As String = CType(inValues(1), String)
        Dim sMessage As String = CType(inValues(2), String)
        Return Me.BeginPartner_ProsjecniDaniKasnjenja(FirmaID, PartnerID, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' sMessage starts as the String default from GetDefaultValueForInitialization and is then
    ''' filled by End through ByRef. The results array puts the message at index 0 and the Decimal
    ''' at index 1. A reply of 12.5 with message "OK" yields {"OK", 12.5D}, and swapping the order
    ''' would change what e.Results holds for the Completed event.
    ''' </summary>
    Private Function OnEndPartner_ProsjecniDaniKasnjenja(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim Partner_ProsjecniDaniKasnjenjaRet As Decimal
        Partner_ProsjecniDaniKasnjenjaRet = Me.EndPartner_ProsjecniDaniKasnjenja(sMessage, result)
        Return New Object() {sMessage, Partner_ProsjecniDaniKasnjenjaRet}
    End Function

    ''' <summary>
    ''' Forwards the two-element results array unchanged inside
    ''' Partner_ProsjecniDaniKasnjenjaCompletedEventArgs, and does so only when a handler is
    ''' attached.
    ''' </summary>
    Private Sub OnPartner_ProsjecniDaniKasnjenjaCompleted(ByVal state As Object)
        If (Not (Me.Partner_ProsjecniDaniKasnjenjaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent Partner_ProsjecniDaniKasnjenjaCompleted(Me, New Partner_ProsjecniDaniKasnjenjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' In the event-based overloads sMessage is ByVal, so the service's returned message never
    ''' reaches the caller's variable. Instead it lands at index 0 of the results array built by
    ''' OnEndPartner_ProsjecniDaniKasnjenja.
    ''' </summary>
    Public Sub Partner_ProsjecniDaniKasnjenjaAsync(ByVal FirmaID As String, ByVal PartnerID As String, ByVal sMessage As String)
        Me.Partner_ProsjecniDaniKasnjenjaAsync(FirmaID, PartnerID, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Packs FirmaID, PartnerID and sMessage at indexes 0 to 2, which is the order
    ''' OnBeginPartner_ProsjecniDaniKasnjenja reads.
    ''' </summary>
    Public Sub Partner_ProsjecniDaniKasnjenjaAsync(ByVal FirmaID As String, ByVal PartnerID As String, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginPartner_ProsjecniDaniKasnjenjaDelegate Is Nothing) Then
            Me.onBeginPartner_ProsjecniDaniKasnjenjaDelegate = AddressOf Me.OnBeginPartner_ProsjecniDaniKasnjenja
        End If
        If (Me.onEndPartner_ProsjecniDaniKasnjenjaDelegate Is Nothing) Then
            Me.onEndPartner_ProsjecniDaniKasnjenjaDelegate = AddressOf Me.OnEndPartner_ProsjecniDaniKasnjenja
        End If
        If (Me.onPartner_ProsjecniDaniKasnjenjaCompletedDelegate Is Nothing) Then
            Me.onPartner_ProsjecniDaniKasnjenjaCompletedDelegate = AddressOf Me.OnPartner_ProsjecniDaniKasnjenjaCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginPartner_ProsjecniDaniKasnjenjaDelegate, New Object() {FirmaID, PartnerID, sMessage}, Me.onEndPartner_ProsjecniDaniKasnjenjaDelegate, Me.onPartner_ProsjecniDaniKasnjenjaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Blocking call that sends FirmaID and the DataSet and returns the service's string reply.
    ''' </summary>
    Public Function Import_Opera(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements LineWin.CloudGK.ICloudGK.Import_Opera
        Return MyBase.Channel.Import_Opera(FirmaID, DS)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginImport_Opera(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginImport_Opera
        Return MyBase.Channel.BeginImport_Opera(FirmaID, DS, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndImport_Opera(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndImport_Opera
        Return MyBase.Channel.EndImport_Opera(result)
    End Function

    ''' <summary>
    ''' Reads FirmaID from index 0 and the DataSet from index 1, mirroring the array built in
    ''' Import_OperaAsync.
    ''' </summary>
    Private Function OnBeginImport_Opera(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim DS As System.Data.DataSet = CType(inValues(1), System.Data.DataSet)
        Return Me.BeginImport_Opera(FirmaID, DS, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns a one-element array holding the string reply, so e.Results has a single entry.
    ''' </summary>
    Private Function OnEndImport_Opera(ByVal result As System.IAsyncResult) As Object()
        Dim Import_OperaRet As String
        Import_OperaRet = Me.EndImport_Opera(result)
        Return New Object() {Import_OperaRet}
    End Function

    ''' <summary>
    ''' Builds Import_OperaCompletedEventArgs from the base args only if Import_OperaCompleted has
    ''' subscribers.
    ''' </summary>
    Private Sub OnImport_OperaCompleted(ByVal state As Object)
        If (Not (Me.Import_OperaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent Import_OperaCompleted(Me, New Import_OperaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub Import_OperaAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
        Me.Import_OperaAsync(FirmaID, DS, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates the Import_Opera delegates and starts the call. The result is delivered later
    ''' through Import_OperaCompleted.
    ''' </summary>
    Public Sub Import_OperaAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
        If (Me.onBeginImport_OperaDelegate Is Nothing) Then
            Me.onBeginImport_OperaDelegate = AddressOf Me.OnBeginImport_Opera
        End If
        If (Me.onEndImport_OperaDelegate Is Nothing) Then
            Me.onEndImport_OperaDelegate = AddressOf Me.OnEndImport_Opera
        End If
        If (Me.onImport_OperaCompletedDelegate Is Nothing) Then
            Me.onImport_OperaCompletedDelegate = AddressOf Me.OnImport_OperaCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginImport_OperaDelegate, New Object() {FirmaID, DS}, Me.onEndImport_OperaDelegate, Me.onImport_OperaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Returns the service's byte array. Firma and xGodina both travel as strings and iVrsta as a
    ''' Short, and the service may also overwrite sMessage through ByRef.
    ''' </summary>
    Public Function GK_SS_PocStanje_Byte_ObrJed(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.GK_SS_PocStanje_Byte_ObrJed
        Return MyBase.Channel.GK_SS_PocStanje_Byte_ObrJed(Firma, xGodina, iVrsta, sMessage)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginGK_SS_PocStanje_Byte_ObrJed(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_SS_PocStanje_Byte_ObrJed
        Return MyBase.Channel.BeginGK_SS_PocStanje_Byte_ObrJed(Firma, xGodina, iVrsta, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the byte array and fills sMessage from the finished call started by
    ''' BeginGK_SS_PocStanje_Byte_ObrJed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndGK_SS_PocStanje_Byte_ObrJed(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndGK_SS_PocStanje_Byte_ObrJed
        Return MyBase.Channel.EndGK_SS_PocStanje_Byte_ObrJed(sMessage, result)
    End Function

    ''' <summary>
    ''' Reads four values in packing order: Firma, xGodina, iVrsta, sMessage. iVrsta was boxed as a
    ''' Short when packed, so CType unboxes it directly. sMessage is a local copy, so inValues(3) is
    ''' left untouched by the ByRef Begin.
    ''' </summary>
    Private Function OnBeginGK_SS_PocStanje_Byte_ObrJed(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim Firma As String = CType(inValues(0), String)
        Dim xGodina As String = CType(inValues(1), String)
        Dim iVrsta As Short = CType(inValues(2), Short)
        Dim sMessage As String = CType(inValues(3), String)
        Return Me.BeginGK_SS_PocStanje_Byte_ObrJed(Firma, xGodina, iVrsta, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Unlike the single-result operations, this array has two slots: the returned message at index
    ''' 0 and the byte array at index 1. The byte array slot holds Nothing if the service returns no
    ''' array.
    ''' </summary>
    Private Function OnEndGK_SS_PocStanje_Byte_ObrJed(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim GK_SS_PocStanje_Byte_ObrJedRet As Byte()
        GK_SS_PocStanje_Byte_ObrJedRet = Me.EndGK_SS_PocStanje_Byte_ObrJed(sMessage, result)
        Return New Object() {sMessage, GK_SS_PocStanje_Byte_ObrJedRet}
    End Function

    ''' <summary>
    ''' Raises GK_SS_PocStanje_Byte_ObrJedCompleted with the two-slot results and the base args'
    ''' error, cancel and user-state values.
    ''' </summary>
    Private Sub OnGK_SS_PocStanje_Byte_ObrJedCompleted(ByVal state As Object)
        If (Not (Me.GK_SS_PocStanje_Byte_ObrJedCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent GK_SS_PocStanje_Byte_ObrJedCompleted(Me, New GK_SS_PocStanje_Byte_ObrJedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub GK_SS_PocStanje_Byte_ObrJedAsync(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByVal sMessage As String)
        Me.GK_SS_PocStanje_Byte_ObrJedAsync(Firma, xGodina, iVrsta, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' The four-element array keeps iVrsta as a boxed Short, the type
    ''' OnBeginGK_SS_PocStanje_Byte_ObrJed unboxes. The delegates are created once and reused.
    ''' </summary>
    Public Sub GK_SS_PocStanje_Byte_ObrJedAsync(ByVal Firma As String, ByVal xGodina As String, ByVal iVrsta As Short, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginGK_SS_PocStanje_Byte_ObrJedDelegate Is Nothing) Then
            Me.onBeginGK_SS_PocStanje_Byte_ObrJedDelegate = AddressOf Me.OnBeginGK_SS_PocStanje_Byte_ObrJed
        End If
        If (Me.onEndGK_SS_PocStanje_Byte_ObrJedDelegate Is Nothing) Then
            Me.onEndGK_SS_PocStanje_Byte_ObrJedDelegate = AddressOf Me.OnEndGK_SS_PocStanje_Byte_ObrJed
        End If
        If (Me.onGK_SS_PocStanje_Byte_ObrJedCompletedDelegate Is Nothing) Then
            Me.onGK_SS_PocStanje_Byte_ObrJedCompletedDelegate = AddressOf Me.OnGK_SS_PocStanje_Byte_ObrJedCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginGK_SS_PocStanje_Byte_ObrJedDelegate, New Object() {Firma, xGodina, iVrsta, sMessage}, Me.onEndGK_SS_PocStanje_Byte_ObrJedDelegate, Me.onGK_SS_PocStanje_Byte_ObrJedCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' The operation returns nothing, so the caller learns of success only because no exception
    ''' comes back from the channel.
    ''' </summary>
    Public Sub OmoguciWebLinkNalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal VrstaUnosa As Short) Implements LineWin.CloudGK.ICloudGK.OmoguciWebLinkNalog
        MyBase.Channel.OmoguciWebLinkNalog(FirmaID, VN, Nalog, DatNalog, VrstaUnosa)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginOmoguciWebLinkNalog(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal VrstaUnosa As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginOmoguciWebLinkNalog
        Return MyBase.Channel.BeginOmoguciWebLinkNalog(FirmaID, VN, Nalog, DatNalog, VrstaUnosa, callback, asyncState)
    End Function

    ''' <summary>
    ''' Completes the call and rethrows any error from it, which is the only result this operation
    ''' reports.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Sub EndOmoguciWebLinkNalog(ByVal result As System.IAsyncResult) Implements LineWin.CloudGK.ICloudGK.EndOmoguciWebLinkNalog
        MyBase.Channel.EndOmoguciWebLinkNalog(result)
    End Sub

    ''' <summary>
    ''' DatNalog is unboxed from a Date and VrstaUnosa from a Short, matching the typed parameters
    ''' OmoguciWebLinkNalogAsync packed at indexes 3 and 4.
    ''' </summary>
    Private Function OnBeginOmoguciWebLinkNalog(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim VN As String = CType(inValues(1), String)
        Dim Nalog As String = CType(inValues(2), String)
        Dim DatNalog As Date = CType(inValues(3), Date)
        Dim VrstaUnosa As Short = CType(inValues(4), Short)
        Return Me.BeginOmoguciWebLinkNalog(FirmaID, VN, Nalog, DatNalog, VrstaUnosa, callback, asyncState)
    End Function

    ''' <summary>
    ''' With no return value or ByRef output, this returns Nothing instead of an array. End is still
    ''' called so that any service error is raised and InvokeAsync can pass it on as e.Error.
    ''' </summary>
    Private Function OnEndOmoguciWebLinkNalog(ByVal result As System.IAsyncResult) As Object()
        Me.EndOmoguciWebLinkNalog(result)
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the plain AsyncCompletedEventArgs because there are no results to expose. Only Error,
    ''' Cancelled and UserState are forwarded.
    ''' </summary>
    Private Sub OnOmoguciWebLinkNalogCompleted(ByVal state As Object)
        If (Not (Me.OmoguciWebLinkNalogCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent OmoguciWebLinkNalogCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub OmoguciWebLinkNalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal VrstaUnosa As Short)
        Me.OmoguciWebLinkNalogAsync(FirmaID, VN, Nalog, DatNalog, VrstaUnosa, Nothing)
    End Sub

    ''' <summary>
    ''' Packs the five typed arguments, including the Date and the Short, in the order
    ''' OnBeginOmoguciWebLinkNalog reads, after creating the delegates on first use.
    ''' </summary>
    Public Sub OmoguciWebLinkNalogAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal VrstaUnosa As Short, ByVal userState As Object)
        If (Me.onBeginOmoguciWebLinkNalogDelegate Is Nothing) Then
            Me.onBeginOmoguciWebLinkNalogDelegate = AddressOf Me.OnBeginOmoguciWebLinkNalog
        End If
        If (Me.onEndOmoguciWebLinkNalogDelegate Is Nothing) Then
            Me.onEndOmoguciWebLinkNalogDelegate = AddressOf Me.OnEndOmoguciWebLinkNalog
        End If
        If (Me.onOmoguciWebLinkNalogCompletedDelegate Is Nothing) Then
            Me.onOmoguciWebLinkNalogCompletedDelegate = AddressOf Me.OnOmoguciWebLinkNalogCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginOmoguciWebLinkNalogDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, VrstaUnosa}, Me.onEndOmoguciWebLinkNalogDelegate, Me.onOmoguciWebLinkNalogCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Returns the DataSet the service builds for FirmaID. WCF deserializes the reply into a new
    ''' DataSet on each call.
    ''' </summary>
    Public Function Obrt_PopulateGrid(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.Obrt_PopulateGrid
        Return MyBase.Channel.Obrt_PopulateGrid(FirmaID)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginObrt_PopulateGrid(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginObrt_PopulateGrid
        Return MyBase.Channel.BeginObrt_PopulateGrid(FirmaID, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndObrt_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndObrt_PopulateGrid
        Return MyBase.Channel.EndObrt_PopulateGrid(result)
    End Function

    ''' <summary>
    ''' The only input is FirmaID, at index 0 of the one-element array from Obrt_PopulateGridAsync.
    ''' </summary>
    Private Function OnBeginObrt_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Return Me.BeginObrt_PopulateGrid(FirmaID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Places the returned DataSet at index 0 of the results array passed on to
    ''' OnObrt_PopulateGridCompleted.
    ''' </summary>
    Private Function OnEndObrt_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
        Dim Obrt_PopulateGridRet As System.Data.DataSet
        Obrt_PopulateGridRet = Me.EndObrt_PopulateGrid(result)
        Return New Object() {Obrt_PopulateGridRet}
    End Function

    ''' <summary>
    ''' Creates Obrt_PopulateGridCompletedEventArgs from the base args only when
    ''' Obrt_PopulateGridCompleted has a handler.
    ''' </summary>
    Private Sub OnObrt_PopulateGridCompleted(ByVal state As Object)
        If (Not (Me.Obrt_PopulateGridCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
            RaiseEvent Obrt_PopulateGridCompleted(Me, New Obrt_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Sub Obrt_PopulateGridAsync(ByVal FirmaID As String)
        Me.Obrt_PopulateGridAsync(FirmaID, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily creates the delegates, then starts the call with a one-element argument array.
    ''' </summary>
    Public Sub Obrt_PopulateGridAsync(ByVal FirmaID As String, ByVal userState As Object)
        If (Me.onBeginObrt_PopulateGridDelegate Is Nothing) Then
            Me.onBeginObrt_PopulateGridDelegate = AddressOf Me.OnBeginObrt_PopulateGrid
        End If
        If (Me.onEndObrt_PopulateGridDelegate Is Nothing) Then
            Me.onEndObrt_PopulateGridDelegate = AddressOf Me.OnEndObrt_PopulateGrid
        End If
        If (Me.onObrt_PopulateGridCompletedDelegate Is Nothing) Then
            Me.onObrt_PopulateGridCompletedDelegate = AddressOf Me.OnObrt_PopulateGridCompleted
        End If
        MyBase.InvokeAsync(Me.onBeginObrt_PopulateGridDelegate, New Object() {FirmaID}, Me.onEndObrt_PopulateGridDelegate, Me.onObrt_PopulateGridCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Sends ID as an Integer together with FirmaID and Opis, and returns the service's string
    ''' reply.
    ''' </summary>
    Public Function Obrt_Update(ByVal FirmaID As String, ByVal ID As Integer, ByVal Opis As String) As String Implements LineWin.CloudGK.ICloudGK.Obrt_Update
        Return MyBase.Channel.Obrt_Update(FirmaID, ID, Opis)
    End Function

    ''' <summary>
    ''' Channel-level asynchronous start. Pair it with EndObrt_Update on the returned IAsyncResult.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginObrt_Update(ByVal FirmaID As String, ByVal ID As Integer, ByVal Opis As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginObrt_Update
        Return MyBase.Channel.BeginObrt_Update(FirmaID, ID, Opis, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndObrt_Update(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudGK.ICloudGK.EndObrt_Update
        Return MyBase.Channel.EndObrt_Update(result)
    End Function

    ''' <summary>
    ''' Unpacks FirmaID, ID and Opis from indexes 0 to 2. ID was boxed as an Integer, so CType
    ''' unboxes it directly.
    ''' </summary>
    Private Function OnBeginObrt_Update(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim ID As Integer = CType(inValues(1), Integer)
        Dim Opis As String = CType(inValues(2), String)
        Return Me.BeginObrt_Update(FirmaID, ID, Opis, callback, asyncState)
    End Function
End Class
End Namespace
