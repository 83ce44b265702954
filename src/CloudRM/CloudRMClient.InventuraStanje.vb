' Part of a WCF client proxy: each service operation is reached through three entry points, a
' blocking call, a Begin/End pair, and an event-based XxxAsync method, and all three end at
' MyBase.Channel. For the event-based form, XxxAsync lazily caches three delegates and hands them
' to ClientBase.InvokeAsync together with the arguments packed into an object array. InvokeAsync
' calls OnBeginXxx, which unpacks that array by position. When the call finishes it calls
' OnEndXxx, which repacks outputs into a new array, and then OnXxxCompleted, which raises the
' public event. The packing order in XxxAsync must match the unpacking indexes in OnBeginXxx, and
' the order OnEndXxx returns is what the completed event args receive as Results.
' PopulateGridUlazneFaktureZag differs from the rest: it travels as a request/response message
' object, so extra overloads build the request and split the response.
Imports System.ComponentModel
Imports System.ServiceModel

Namespace CloudRM
Partial Public Class CloudRMClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
    Implements LineWin.CloudRM.ICloudRM

    ''' <summary>
    ''' Called by InvokeAsync with the array built in Fakture_OP_Manager_FaktureAsync. Each index is
    ''' read with a fixed type: {"F1", #1/1/2020#, #12/31/2020#, ""} gives FirmaID="F1",
    ''' OdDat=#1/1/2020#, DoDat_StanjeNaDan=#12/31/2020#, sMessage="". Reordering the array without
    ''' changing these reads would throw InvalidCastException or swap the two dates silently.
    ''' </summary>
    Private Function OnBeginFakture_OP_Manager_Fakture(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim OdDat As Date = CType(inValues(1), Date)
        Dim DoDat_StanjeNaDan As Date = CType(inValues(2), Date)
        Dim sMessage As String = CType(inValues(3), String)
        Return Me.BeginFakture_OP_Manager_Fakture(FirmaID, OdDat, DoDat_StanjeNaDan, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' sMessage starts at ClientBase's default for String, which is Nothing, and is overwritten
    ''' through the ByRef parameter of the End call. The returned array is {sMessage, DataSet}, and
    ''' its order is what the completed event args receive as Results.
    ''' </summary>
    Private Function OnEndFakture_OP_Manager_Fakture(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retDS As System.Data.DataSet = Me.EndFakture_OP_Manager_Fakture(sMessage, result)
        Return New Object() {sMessage, retDS}
    End Function

    ''' <summary>
    ''' Runs after InvokeAsync has finished the End step. It checks the event's backing field first
    ''' so no event args are built when nobody has subscribed. If the call failed, e.Error carries
    ''' the exception and the result array is not usable.
    ''' </summary>
    Private Sub OnFakture_OP_Manager_FaktureCompleted(ByVal state As Object)
        If (Not (Me.Fakture_OP_Manager_FaktureCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent Fakture_OP_Manager_FaktureCompleted(Me, New LineWin.CloudRM.Fakture_OP_Manager_FaktureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Same as the next overload with no userState, so handlers cannot tell concurrent calls apart
    ''' by UserState.
    ''' </summary>
    Public Overloads Sub Fakture_OP_Manager_FaktureAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal sMessage As String)
        Me.Fakture_OP_Manager_FaktureAsync(FirmaID, OdDat, DoDat_StanjeNaDan, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Each of the three delegates is created on the first call and reused by later calls. All
    ''' three must be set before InvokeAsync, which needs the begin, end and completed steps
    ''' together.
    ''' </summary>
    Public Overloads Sub Fakture_OP_Manager_FaktureAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat_StanjeNaDan As Date, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginFakture_OP_Manager_FaktureDelegate Is Nothing) Then
            Me.onBeginFakture_OP_Manager_FaktureDelegate = AddressOf Me.OnBeginFakture_OP_Manager_Fakture
        End If
        If (Me.onEndFakture_OP_Manager_FaktureDelegate Is Nothing) Then
            Me.onEndFakture_OP_Manager_FaktureDelegate = AddressOf Me.OnEndFakture_OP_Manager_Fakture
        End If
        If (Me.onFakture_OP_Manager_FaktureCompletedDelegate Is Nothing) Then
            Me.onFakture_OP_Manager_FaktureCompletedDelegate = AddressOf Me.OnFakture_OP_Manager_FaktureCompleted
        End If
        ' The array order {FirmaID, OdDat, DoDat_StanjeNaDan, sMessage} is the contract with
        ' OnBeginFakture_OP_Manager_Fakture. The method returns at once and the result arrives
        ' only through Fakture_OP_Manager_FaktureCompleted.
        Me.InvokeAsync(Me.onBeginFakture_OP_Manager_FaktureDelegate, New Object() {FirmaID, OdDat, DoDat_StanjeNaDan, sMessage}, Me.onEndFakture_OP_Manager_FaktureDelegate, Me.onFakture_OP_Manager_FaktureCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking form: it waits on the ClientBase channel until the service replies or faults, and a
    ''' fault surfaces here as an exception.
    ''' </summary>
    Public Function PopulateGridInventuraStanje(ByVal FirmaID As String, ByVal VS As Integer) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateGridInventuraStanje
        Return MyBase.Channel.PopulateGridInventuraStanje(FirmaID, VS)
    End Function

    ''' <summary>
    ''' Advanced-browsable Begin half of the pair. Its IAsyncResult must later be passed to
    ''' EndPopulateGridInventuraStanje to collect the DataSet.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPopulateGridInventuraStanje(ByVal FirmaID As String, ByVal VS As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridInventuraStanje
        Return MyBase.Channel.BeginPopulateGridInventuraStanje(FirmaID, VS, callback, asyncState)
    End Function

    ''' <summary>
    ''' Must be given the IAsyncResult from the matching Begin call. Errors from the remote call are
    ''' thrown here, not from Begin.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPopulateGridInventuraStanje(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateGridInventuraStanje
        Return MyBase.Channel.EndPopulateGridInventuraStanje(result)
    End Function

    ''' <summary>
    ''' Reads index 0 as the String FirmaID and index 1 as the boxed Integer VS, the two-element
    ''' layout built in PopulateGridInventuraStanjeAsync.
    ''' </summary>
    Private Function OnBeginPopulateGridInventuraStanje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim VS As Integer = CType(inValues(1), Integer)
        Return Me.BeginPopulateGridInventuraStanje(FirmaID, VS, callback, asyncState)
    End Function

    ''' <summary>
    ''' This operation has no output parameter, so the result array holds only the DataSet at index
    ''' 0.
    ''' </summary>
    Private Function OnEndPopulateGridInventuraStanje(ByVal result As System.IAsyncResult) As Object()
        Dim retDS As System.Data.DataSet = Me.EndPopulateGridInventuraStanje(result)
        Return New Object() {retDS}
    End Function

    ''' <summary>
    ''' Raises PopulateGridInventuraStanjeCompleted only when it has subscribers, wrapping Results,
    ''' Error, Cancelled and UserState from InvokeAsync.
    ''' </summary>
    Private Sub OnPopulateGridInventuraStanjeCompleted(ByVal state As Object)
        If (Not (Me.PopulateGridInventuraStanjeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent PopulateGridInventuraStanjeCompleted(Me, New LineWin.CloudRM.PopulateGridInventuraStanjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub PopulateGridInventuraStanjeAsync(ByVal FirmaID As String, ByVal VS As Integer)
        Me.PopulateGridInventuraStanjeAsync(FirmaID, VS, Nothing)
    End Sub

    ''' <summary>
    ''' Lazily caches the three delegates for this operation, then starts the call. The {FirmaID,
    ''' VS} order must match the reads in OnBeginPopulateGridInventuraStanje.
    ''' </summary>
    Public Overloads Sub PopulateGridInventuraStanjeAsync(ByVal FirmaID As String, ByVal VS As Integer, ByVal userState As Object)
        If (Me.onBeginPopulateGridInventuraStanjeDelegate Is Nothing) Then
            Me.onBeginPopulateGridInventuraStanjeDelegate = AddressOf Me.OnBeginPopulateGridInventuraStanje
        End If
        If (Me.onEndPopulateGridInventuraStanjeDelegate Is Nothing) Then
            Me.onEndPopulateGridInventuraStanjeDelegate = AddressOf Me.OnEndPopulateGridInventuraStanje
        End If
        If (Me.onPopulateGridInventuraStanjeCompletedDelegate Is Nothing) Then
            Me.onPopulateGridInventuraStanjeCompletedDelegate = AddressOf Me.OnPopulateGridInventuraStanjeCompleted
        End If
        Me.InvokeAsync(Me.onBeginPopulateGridInventuraStanjeDelegate, New Object() {FirmaID, VS}, Me.onEndPopulateGridInventuraStanjeDelegate, Me.onPopulateGridInventuraStanjeCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call with five inputs. sMessage is ByRef, so the value the caller passes is sent
    ''' and whatever the service returns for it is written back into the caller's variable.
    ''' </summary>
    Public Function ReportInventuraStanje(ByVal FirmaID As String, ByVal StanjeNaDan As Date, ByVal NizZags As String, ByVal PrviDatum As Date, ByVal PrvoSkladisteID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.ReportInventuraStanje
        Return MyBase.Channel.ReportInventuraStanje(FirmaID, StanjeNaDan, NizZags, PrviDatum, PrvoSkladisteID, sMessage)
    End Function

    ''' <summary>
    ''' sMessage is ByRef here as well, but the returned message reaches the caller only through the
    ''' sMessage argument of EndReportInventuraStanje.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginReportInventuraStanje(ByVal FirmaID As String, ByVal StanjeNaDan As Date, ByVal NizZags As String, ByVal PrviDatum As Date, ByVal PrvoSkladisteID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReportInventuraStanje
        Return MyBase.Channel.BeginReportInventuraStanje(FirmaID, StanjeNaDan, NizZags, PrviDatum, PrvoSkladisteID, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Takes sMessage before the IAsyncResult, matching the interface, and fills it when the reply
    ''' is collected.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndReportInventuraStanje(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReportInventuraStanje
        Return MyBase.Channel.EndReportInventuraStanje(sMessage, result)
    End Function

    ''' <summary>
    ''' Unpacks a six-element array: 0 FirmaID, 1 StanjeNaDan, 2 NizZags, 3 PrviDatum, 4
    ''' PrvoSkladisteID as Integer, 5 sMessage. StanjeNaDan and PrviDatum are both Date, so swapping
    ''' them in the array would raise no error and would only change the report.
    ''' </summary>
    Private Function OnBeginReportInventuraStanje(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim StanjeNaDan As Date = CType(inValues(1), Date)
        Dim NizZags As String = CType(inValues(2), String)
        Dim PrviDatum As Date = CType(inValues(3), Date)
        Dim PrvoSkladisteID As Integer = CType(inValues(4), Integer)
        ' The value read here is sent as the input message. It is a local copy, so nothing written
        ' into it is seen by the Async caller.
        Dim sMessage As String = CType(inValues(5), String)
        Return Me.BeginReportInventuraStanje(FirmaID, StanjeNaDan, NizZags, PrviDatum, PrvoSkladisteID, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' As in the other End adapters, sMessage starts as Nothing and is filled by the End call.
    ''' Index 0 is the message and index 1 is the DataSet.
    ''' </summary>
    Private Function OnEndReportInventuraStanje(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retDS As System.Data.DataSet = Me.EndReportInventuraStanje(sMessage, result)
        Return New Object() {sMessage, retDS}
    End Function

    ''' <summary>
    ''' Forwards the InvokeAsync outcome to ReportInventuraStanjeCompleted subscribers, if there are
    ''' any.
    ''' </summary>
    Private Sub OnReportInventuraStanjeCompleted(ByVal state As Object)
        If (Not (Me.ReportInventuraStanjeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent ReportInventuraStanjeCompleted(Me, New LineWin.CloudRM.ReportInventuraStanjeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub ReportInventuraStanjeAsync(ByVal FirmaID As String, ByVal StanjeNaDan As Date, ByVal NizZags As String, ByVal PrviDatum As Date, ByVal PrvoSkladisteID As Integer, ByVal sMessage As String)
        Me.ReportInventuraStanjeAsync(FirmaID, StanjeNaDan, NizZags, PrviDatum, PrvoSkladisteID, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' sMessage is ByVal in the Async overloads, so the server's message can reach the caller only
    ''' through the completed event's results, not through the argument.
    ''' </summary>
    Public Overloads Sub ReportInventuraStanjeAsync(ByVal FirmaID As String, ByVal StanjeNaDan As Date, ByVal NizZags As String, ByVal PrviDatum As Date, ByVal PrvoSkladisteID As Integer, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginReportInventuraStanjeDelegate Is Nothing) Then
            Me.onBeginReportInventuraStanjeDelegate = AddressOf Me.OnBeginReportInventuraStanje
        End If
        If (Me.onEndReportInventuraStanjeDelegate Is Nothing) Then
            Me.onEndReportInventuraStanjeDelegate = AddressOf Me.OnEndReportInventuraStanje
        End If
        If (Me.onReportInventuraStanjeCompletedDelegate Is Nothing) Then
            Me.onReportInventuraStanjeCompletedDelegate = AddressOf Me.OnReportInventuraStanjeCompleted
        End If
        ' The six values are boxed in the exact order that OnBeginReportInventuraStanje reads them
        ' back.
        Me.InvokeAsync(Me.onBeginReportInventuraStanjeDelegate, New Object() {FirmaID, StanjeNaDan, NizZags, PrviDatum, PrvoSkladisteID, sMessage}, Me.onEndReportInventuraStanjeDelegate, Me.onReportInventuraStanjeCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Interface form of the operation: the whole argument list travels inside one
    ''' RobnoPopulateRequest, and the reply comes back as a RobnoResponse that carries both sMessage
    ''' and retDS.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function PopulateGridUlazneFaktureZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.PopulateGridUlazneFaktureZag
        Return MyBase.Channel.PopulateGridUlazneFaktureZag(request)
    End Function

    ''' <summary>
    ''' Convenience overload that copies the seven scalar arguments into a new request, calls the
    ''' interface form, and splits the response into the Out parameter and the returned DataTable.
    ''' If the call throws, sMessage is never assigned.
    ''' </summary>
    Public Function PopulateGridUlazneFaktureZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
        Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
        inValue.FirmaID = FirmaID
        inValue.Godina = Godina
        inValue.Konto = Konto
        inValue.Mjesec = Mjesec
        inValue.VD = VD
        inValue.Vrsta = Vrsta
        inValue.Juzer = Juzer
        ' The cast selects the request-based interface implementation above, which forwards to the
        ' channel. Without it the call would need the request-typed overload chosen by its
        ' argument instead.
        Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me, LineWin.CloudRM.ICloudRM).PopulateGridUlazneFaktureZag(inValue)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPopulateGridUlazneFaktureZag(ByVal request As LineWin.CloudRM.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridUlazneFaktureZag
        Return MyBase.Channel.BeginPopulateGridUlazneFaktureZag(request, callback, asyncState)
    End Function

    ''' <summary>
    ''' Asynchronous counterpart of the scalar overload: it builds the same request object and
    ''' starts the interface Begin method. The caller must finish with one of the
    ''' EndPopulateGridUlazneFaktureZag overloads.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPopulateGridUlazneFaktureZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRM.RobnoPopulateRequest = New LineWin.CloudRM.RobnoPopulateRequest()
        inValue.FirmaID = FirmaID
        inValue.Godina = Godina
        inValue.Konto = Konto
        inValue.Mjesec = Mjesec
        inValue.VD = VD
        inValue.Vrsta = Vrsta
        inValue.Juzer = Juzer
        ' Passes callback and asyncState through unchanged, so the IAsyncResult returned carries
        ' the caller's state.
        Return CType(Me, LineWin.CloudRM.ICloudRM).BeginPopulateGridUlazneFaktureZag(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Returns the whole RobnoResponse, leaving the caller to read sMessage and retDS.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPopulateGridUlazneFaktureZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndPopulateGridUlazneFaktureZag
        Return MyBase.Channel.EndPopulateGridUlazneFaktureZag(result)
    End Function

    ''' <summary>
    ''' Unwraps the RobnoResponse from the interface End method. Its parameter order is (result,
    ''' sMessage), the reverse of the End methods for the other operations in this class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPopulateGridUlazneFaktureZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
        Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me, LineWin.CloudRM.ICloudRM).EndPopulateGridUlazneFaktureZag(result)
        sMessage = retVal.sMessage
        Return retVal.retDS
    End Function

    ''' <summary>
    ''' Unpacks seven values. Godina, Mjesec, VD and Vrsta are read as Short, which works because
    ''' the Async method's parameters are typed Short, so the array holds boxed Shorts. A boxed
    ''' Integer in those slots would make CType throw.
    ''' </summary>
    Private Function OnBeginPopulateGridUlazneFaktureZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim Godina As Short = CType(inValues(1), Short)
        Dim Konto As String = CType(inValues(2), String)
        Dim Mjesec As Short = CType(inValues(3), Short)
        Dim VD As Short = CType(inValues(4), Short)
        Dim Vrsta As Short = CType(inValues(5), Short)
        Dim Juzer As String = CType(inValues(6), String)
        Return Me.BeginPopulateGridUlazneFaktureZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
    End Function

    ''' <summary>
    ''' Uses the unwrapping End overload, so the result array is {sMessage, DataTable} rather than
    ''' the raw response object.
    ''' </summary>
    Private Function OnEndPopulateGridUlazneFaktureZag(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retDS As System.Data.DataTable = Me.EndPopulateGridUlazneFaktureZag(result, sMessage)
        Return New Object() {sMessage, retDS}
    End Function

    ''' <summary>
    ''' Raises PopulateGridUlazneFaktureZagCompleted with whatever InvokeAsync produced, including
    ''' any error from the End step.
    ''' </summary>
    Private Sub OnPopulateGridUlazneFaktureZagCompleted(ByVal state As Object)
        If (Not (Me.PopulateGridUlazneFaktureZagCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent PopulateGridUlazneFaktureZagCompleted(Me, New LineWin.CloudRM.PopulateGridUlazneFaktureZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub PopulateGridUlazneFaktureZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
        Me.PopulateGridUlazneFaktureZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
    End Sub

    ''' <summary>
    ''' Caches this operation's three delegates on first use. The array order FirmaID, Godina,
    ''' Konto, Mjesec, VD, Vrsta, Juzer is fixed by OnBeginPopulateGridUlazneFaktureZag.
    ''' </summary>
    Public Overloads Sub PopulateGridUlazneFaktureZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
        If (Me.onBeginPopulateGridUlazneFaktureZagDelegate Is Nothing) Then
            Me.onBeginPopulateGridUlazneFaktureZagDelegate = AddressOf Me.OnBeginPopulateGridUlazneFaktureZag
        End If
        If (Me.onEndPopulateGridUlazneFaktureZagDelegate Is Nothing) Then
            Me.onEndPopulateGridUlazneFaktureZagDelegate = AddressOf Me.OnEndPopulateGridUlazneFaktureZag
        End If
        If (Me.onPopulateGridUlazneFaktureZagCompletedDelegate Is Nothing) Then
            Me.onPopulateGridUlazneFaktureZagCompletedDelegate = AddressOf Me.OnPopulateGridUlazneFaktureZagCompleted
        End If
        Me.InvokeAsync(Me.onBeginPopulateGridUlazneFaktureZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndPopulateGridUlazneFaktureZagDelegate, Me.onPopulateGridUlazneFaktureZagCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call that returns the service's String result directly. There is no sMessage output
    ''' for this operation.
    ''' </summary>
    Public Function GetUgovorNapomena(ByVal FirmaID As String, ByVal UgovorID As Integer) As String Implements LineWin.CloudRM.ICloudRM.GetUgovorNapomena
        Return MyBase.Channel.GetUgovorNapomena(FirmaID, UgovorID)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginGetUgovorNapomena(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginGetUgovorNapomena
        Return MyBase.Channel.BeginGetUgovorNapomena(FirmaID, UgovorID, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndGetUgovorNapomena(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndGetUgovorNapomena
        Return MyBase.Channel.EndGetUgovorNapomena(result)
    End Function

    ''' <summary>
    ''' Two-element layout: FirmaID at index 0 and UgovorID, a boxed Integer, at index 1.
    ''' </summary>
    Private Function OnBeginGetUgovorNapomena(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim UgovorID As Integer = CType(inValues(1), Integer)
        Return Me.BeginGetUgovorNapomena(FirmaID, UgovorID, callback, asyncState)
    End Function

    ''' <summary>
    ''' Wraps the single String result in a one-element array for the completed event args.
    ''' </summary>
    Private Function OnEndGetUgovorNapomena(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndGetUgovorNapomena(result)
        Return New Object() {retVal}
    End Function

    ''' <summary>
    ''' Only builds and raises the event args when GetUgovorNapomenaCompleted has at least one
    ''' handler.
    ''' </summary>
    Private Sub OnGetUgovorNapomenaCompleted(ByVal state As Object)
        If (Not (Me.GetUgovorNapomenaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent GetUgovorNapomenaCompleted(Me, New LineWin.CloudRM.GetUgovorNapomenaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub GetUgovorNapomenaAsync(ByVal FirmaID As String, ByVal UgovorID As Integer)
        Me.GetUgovorNapomenaAsync(FirmaID, UgovorID, Nothing)
    End Sub

    ''' <summary>
    ''' Starts the call and returns immediately. The text arrives later through
    ''' GetUgovorNapomenaCompleted.
    ''' </summary>
    Public Overloads Sub GetUgovorNapomenaAsync(ByVal FirmaID As String, ByVal UgovorID As Integer, ByVal userState As Object)
        If (Me.onBeginGetUgovorNapomenaDelegate Is Nothing) Then
            Me.onBeginGetUgovorNapomenaDelegate = AddressOf Me.OnBeginGetUgovorNapomena
        End If
        If (Me.onEndGetUgovorNapomenaDelegate Is Nothing) Then
            Me.onEndGetUgovorNapomenaDelegate = AddressOf Me.OnEndGetUgovorNapomena
        End If
        If (Me.onGetUgovorNapomenaCompletedDelegate Is Nothing) Then
            Me.onGetUgovorNapomenaCompletedDelegate = AddressOf Me.OnGetUgovorNapomenaCompleted
        End If
        Me.InvokeAsync(Me.onBeginGetUgovorNapomenaDelegate, New Object() {FirmaID, UgovorID}, Me.onEndGetUgovorNapomenaDelegate, Me.onGetUgovorNapomenaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call returning a DataSet, with sMessage passed ByRef so the service's message is
    ''' written back into the caller's variable.
    ''' </summary>
    Public Function POS_Fakture_Otplatni_GRID(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Partner As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.POS_Fakture_Otplatni_GRID
        Return MyBase.Channel.POS_Fakture_Otplatni_GRID(FirmaID, SkladID, Partner, sMessage)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPOS_Fakture_Otplatni_GRID(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Partner As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPOS_Fakture_Otplatni_GRID
        Return MyBase.Channel.BeginPOS_Fakture_Otplatni_GRID(FirmaID, SkladID, Partner, sMessage, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPOS_Fakture_Otplatni_GRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPOS_Fakture_Otplatni_GRID
        Return MyBase.Channel.EndPOS_Fakture_Otplatni_GRID(sMessage, result)
    End Function

    ''' <summary>
    ''' Reads FirmaID, SkladID as Integer, Partner, and sMessage from indexes 0 to 3, in the order
    ''' built by POS_Fakture_Otplatni_GRIDAsync.
    ''' </summary>
    Private Function OnBeginPOS_Fakture_Otplatni_GRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim SkladID As Integer = CType(inValues(1), Integer)
        Dim Partner As String = CType(inValues(2), String)
        Dim sMessage As String = CType(inValues(3), String)
        Return Me.BeginPOS_Fakture_Otplatni_GRID(FirmaID, SkladID, Partner, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Collects the reply: sMessage goes to index 0 and the DataSet to index 1 of the result array.
    ''' </summary>
    Private Function OnEndPOS_Fakture_Otplatni_GRID(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retDS As System.Data.DataSet = Me.EndPOS_Fakture_Otplatni_GRID(sMessage, result)
        Return New Object() {sMessage, retDS}
    End Function

    ''' <summary>
    ''' Hands the InvokeAsync outcome to POS_Fakture_Otplatni_GRIDCompleted subscribers, if any
    ''' exist.
    ''' </summary>
    Private Sub OnPOS_Fakture_Otplatni_GRIDCompleted(ByVal state As Object)
        If (Not (Me.POS_Fakture_Otplatni_GRIDCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent POS_Fakture_Otplatni_GRIDCompleted(Me, New LineWin.CloudRM.POS_Fakture_Otplatni_GRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub POS_Fakture_Otplatni_GRIDAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Partner As String, ByVal sMessage As String)
        Me.POS_Fakture_Otplatni_GRIDAsync(FirmaID, SkladID, Partner, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Same lazy delegate setup as the other Async methods. The four-element array must stay
    ''' aligned with OnBeginPOS_Fakture_Otplatni_GRID.
    ''' </summary>
    Public Overloads Sub POS_Fakture_Otplatni_GRIDAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal Partner As String, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginPOS_Fakture_Otplatni_GRIDDelegate Is Nothing) Then
            Me.onBeginPOS_Fakture_Otplatni_GRIDDelegate = AddressOf Me.OnBeginPOS_Fakture_Otplatni_GRID
        End If
        If (Me.onEndPOS_Fakture_Otplatni_GRIDDelegate Is Nothing) Then
            Me.onEndPOS_Fakture_Otplatni_GRIDDelegate = AddressOf Me.OnEndPOS_Fakture_Otplatni_GRID
        End If
        If (Me.onPOS_Fakture_Otplatni_GRIDCompletedDelegate Is Nothing) Then
            Me.onPOS_Fakture_Otplatni_GRIDCompletedDelegate = AddressOf Me.OnPOS_Fakture_Otplatni_GRIDCompleted
        End If
        Me.InvokeAsync(Me.onBeginPOS_Fakture_Otplatni_GRIDDelegate, New Object() {FirmaID, SkladID, Partner, sMessage}, Me.onEndPOS_Fakture_Otplatni_GRIDDelegate, Me.onPOS_Fakture_Otplatni_GRIDCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call returning a String plus the ByRef sMessage, so a caller receives two strings:
    ''' the return value and the message.
    ''' </summary>
    Public Function POS_Fakture_Otplatni_PrijedlogVN(ByVal FirmaID As String, ByVal SkladID As Integer, ByRef sMessage As String) As String Implements LineWin.CloudRM.ICloudRM.POS_Fakture_Otplatni_PrijedlogVN
        Return MyBase.Channel.POS_Fakture_Otplatni_PrijedlogVN(FirmaID, SkladID, sMessage)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function BeginPOS_Fakture_Otplatni_PrijedlogVN(ByVal FirmaID As String, ByVal SkladID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPOS_Fakture_Otplatni_PrijedlogVN
        Return MyBase.Channel.BeginPOS_Fakture_Otplatni_PrijedlogVN(FirmaID, SkladID, sMessage, callback, asyncState)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Function EndPOS_Fakture_Otplatni_PrijedlogVN(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndPOS_Fakture_Otplatni_PrijedlogVN
        Return MyBase.Channel.EndPOS_Fakture_Otplatni_PrijedlogVN(sMessage, result)
    End Function

    ''' <summary>
    ''' Three-element layout: FirmaID, SkladID as Integer, and sMessage at indexes 0, 1 and 2.
    ''' </summary>
    Private Function OnBeginPOS_Fakture_Otplatni_PrijedlogVN(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim SkladID As Integer = CType(inValues(1), Integer)
        Dim sMessage As String = CType(inValues(2), String)
        Return Me.BeginPOS_Fakture_Otplatni_PrijedlogVN(FirmaID, SkladID, sMessage, callback, asyncState)
    End Function

    ''' <summary>
    ''' Both outputs are Strings, so the result array order {sMessage, retVal} is the only thing
    ''' that tells them apart. Swapping the order would give no cast error but would exchange their
    ''' meanings in the event args.
    ''' </summary>
    Private Function OnEndPOS_Fakture_Otplatni_PrijedlogVN(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As String = Me.EndPOS_Fakture_Otplatni_PrijedlogVN(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function

    ''' <summary>
    ''' Raises POS_Fakture_Otplatni_PrijedlogVNCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnPOS_Fakture_Otplatni_PrijedlogVNCompleted(ByVal state As Object)
        If (Not (Me.POS_Fakture_Otplatni_PrijedlogVNCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
            RaiseEvent POS_Fakture_Otplatni_PrijedlogVNCompleted(Me, New LineWin.CloudRM.POS_Fakture_Otplatni_PrijedlogVNCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub

    Public Overloads Sub POS_Fakture_Otplatni_PrijedlogVNAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal sMessage As String)
        Me.POS_Fakture_Otplatni_PrijedlogVNAsync(FirmaID, SkladID, sMessage, Nothing)
    End Sub

    ''' <summary>
    ''' Caches the three delegates on first use, then starts the call through InvokeAsync.
    ''' </summary>
    Public Overloads Sub POS_Fakture_Otplatni_PrijedlogVNAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginPOS_Fakture_Otplatni_PrijedlogVNDelegate Is Nothing) Then
            Me.onBeginPOS_Fakture_Otplatni_PrijedlogVNDelegate = AddressOf Me.OnBeginPOS_Fakture_Otplatni_PrijedlogVN
        End If
        If (Me.onEndPOS_Fakture_Otplatni_PrijedlogVNDelegate Is Nothing) Then
            Me.onEndPOS_Fakture_Otplatni_PrijedlogVNDelegate = AddressOf Me.OnEndPOS_Fakture_Otplatni_PrijedlogVN
        End If
        If (Me.onPOS_Fakture_Otplatni_PrijedlogVNCompletedDelegate Is Nothing) Then
            Me.onPOS_Fakture_Otplatni_PrijedlogVNCompletedDelegate = AddressOf Me.OnPOS_Fakture_Otplatni_PrijedlogVNCompleted
        End If
        ' The array {FirmaID, SkladID, sMessage} must keep the order read back in
        ' OnBeginPOS_Fakture_Otplatni_PrijedlogVN.
        Me.InvokeAsync(Me.onBeginPOS_Fakture_Otplatni_PrijedlogVNDelegate, New Object() {FirmaID, SkladID, sMessage}, Me.onEndPOS_Fakture_Otplatni_PrijedlogVNDelegate, Me.onPOS_Fakture_Otplatni_PrijedlogVNCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Blocking call that sends seven values, with Iznos kept as Decimal, and returns the service's
    ''' String reply. Within this class this operation has no Begin/End or event-based form.
    ''' </summary>
    Public Function POS_Fakture_Otplatni_Snimi(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal ZagID As Integer, ByVal VN As String, ByVal Iznos As Decimal, ByVal Opis As String, ByVal KontoPar As String) As String Implements LineWin.CloudRM.ICloudRM.POS_Fakture_Otplatni_Snimi
        Return MyBase.Channel.POS_Fakture_Otplatni_Snimi(FirmaID, SkladID, ZagID, VN, Iznos, Opis, KontoPar)
    End Function

End Class
End Namespace
