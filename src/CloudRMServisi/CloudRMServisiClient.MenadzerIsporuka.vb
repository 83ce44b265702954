' Lets the program call several remote service operations through a WCF ClientBase channel in
' three styles: a blocking call, a Begin/End pair, and an event-based Async call. Blocking and
' Begin wrappers copy loose arguments into a request message object and pass it through the
' ICloudRMServisi implementation to MyBase.Channel. End and blocking wrappers split the response
' into a return value and an out parameter. Each XAsync method caches three step delegates in
' fields on first use and hands them to InvokeAsync, which runs OnBeginX, then OnEndX, then
' OnXCompleted. The array positions written by one step must match the positions the next step
' reads.
Imports System.ServiceModel
Imports System.ComponentModel
Imports System.CodeDom.Compiler

Namespace CloudRMServisi
Partial Public Class CloudRMServisiClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
    Implements LineWin.CloudRMServisi.ICloudRMServisi

    ''' <summary>
    ''' Completes a channel call and returns the service's string result. It must receive the
    ''' IAsyncResult that the matching Begin call returned, and a fault from the service is thrown
    ''' here, not at Begin.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndPOS_PrenosStolova(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPOS_PrenosStolova
        Return MyBase.Channel.EndPOS_PrenosStolova(result)
    End Function
    ''' <summary>
    ''' Begin step handed to InvokeAsync. It unpacks the seven values in exactly the order
    ''' POS_PrenosStolovaAsync packed them: FirmaID, NoviStol, StariStol, KonobarID, Prodavnica,
    ''' Smjena, Kasa. Reordering either side can swap arguments of the same type without any error,
    ''' for example NoviStol and StariStol, which are both Integer.
    ''' </summary>
    Private Function OnBeginPOS_PrenosStolova(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim NoviStol As Integer = CType(inValues(1), Integer)
        Dim StariStol As Integer = CType(inValues(2), Integer)
        Dim KonobarID As String = CType(inValues(3), String)
        ' Prodavnica and Kasa are Short while their Integer neighbours are not, so a shifted index
        ' also changes which conversion is applied.
        Dim Prodavnica As Short = CType(inValues(4), Short)
        Dim Smjena As Integer = CType(inValues(5), Integer)
        Dim Kasa As Short = CType(inValues(6), Short)
        Return Me.BeginPOS_PrenosStolova(FirmaID, NoviStol, StariStol, KonobarID, Prodavnica, Smjena, Kasa, callback, asyncState)
    End Function
    ''' <summary>
    ''' End step for InvokeAsync. The single string result becomes element 0 of the results array,
    ''' which ClientBase then places in InvokeAsyncCompletedEventArgs.Results.
    ''' </summary>
    Private Function OnEndPOS_PrenosStolova(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndPOS_PrenosStolova(result)
        Return New Object() {retVal}
    End Function
    ''' <summary>
    ''' Completion step. POS_PrenosStolovaCompletedEvent is the backing field Visual Basic creates
    ''' for the event, so no event args are built when no handler is attached. The state object is
    ''' the InvokeAsyncCompletedEventArgs from ClientBase, carrying results, any error from the End
    ''' step, the cancelled flag and the caller's userState.
    ''' </summary>
    Private Sub OnPOS_PrenosStolovaCompleted(ByVal state As Object)
        If (Not (Me.POS_PrenosStolovaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent POS_PrenosStolovaCompleted(Me, New POS_PrenosStolovaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    ''' <summary>
    ''' Overload without user state. It passes Nothing, so handlers cannot tell overlapping calls
    ''' apart by UserState.
    ''' </summary>
    Public Overloads Sub POS_PrenosStolovaAsync(ByVal FirmaID As String, ByVal NoviStol As Integer, ByVal StariStol As Integer, ByVal KonobarID As String, ByVal Prodavnica As Short, ByVal Smjena As Integer, ByVal Kasa As Short)
        Me.POS_PrenosStolovaAsync(FirmaID, NoviStol, StariStol, KonobarID, Prodavnica, Smjena, Kasa, Nothing)
    End Sub
    ''' <summary>
    ''' Starts the call without blocking and reports through the POS_PrenosStolovaCompleted event.
    ''' The three delegates are created on the first call and reused by every later call on this
    ''' client instance.
    ''' </summary>
    Public Overloads Sub POS_PrenosStolovaAsync(ByVal FirmaID As String, ByVal NoviStol As Integer, ByVal StariStol As Integer, ByVal KonobarID As String, ByVal Prodavnica As Short, ByVal Smjena As Integer, ByVal Kasa As Short, ByVal userState As Object)
        If (Me.onBeginPOS_PrenosStolovaDelegate Is Nothing) Then
            Me.onBeginPOS_PrenosStolovaDelegate = AddressOf Me.OnBeginPOS_PrenosStolova
        End If
        If (Me.onEndPOS_PrenosStolovaDelegate Is Nothing) Then
            Me.onEndPOS_PrenosStolovaDelegate = AddressOf Me.OnEndPOS_PrenosStolova
        End If
        If (Me.onPOS_PrenosStolovaCompletedDelegate Is Nothing) Then
            Me.onPOS_PrenosStolovaCompletedDelegate = AddressOf Me.OnPOS_PrenosStolovaCompleted
        End If
        ' The object array fixes the argument order that OnBeginPOS_PrenosStolova reads back by
        ' index. userState is carried through unchanged to the completed event args.
        MyBase.InvokeAsync(Me.onBeginPOS_PrenosStolovaDelegate, New Object() {FirmaID, NoviStol, StariStol, KonobarID, Prodavnica, Smjena, Kasa}, Me.onEndPOS_PrenosStolovaDelegate, Me.onPOS_PrenosStolovaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Message-level blocking call. It sends the ServisiRequest straight to the channel and waits
    ''' until the ServisiResponse arrives or the channel throws.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function MenadzerIsporuka_OsvjeziIsporuke(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.MenadzerIsporuka_OsvjeziIsporuke
        Return MyBase.Channel.MenadzerIsporuka_OsvjeziIsporuke(request)
    End Function
    ''' <summary>
    ''' Blocking convenience form. It wraps FirmaID and the DataTable in a ServisiRequest, calls the
    ''' message-level implementation, then splits the response. For example, a reply with odgovor =
    ''' 1 and SMessgae = "ok" sets the caller's odgovor to 1 and returns "ok".
    ''' </summary>
    Public Function MenadzerIsporuka_OsvjeziIsporuke(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.Out()> ByRef odgovor As Integer) As String
        Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
        inValue.FirmaID = FirmaID
        inValue.xDT = xDT
        ' The call goes through the interface member, so the request reaches MyBase.Channel by way
        ' of the message-level implementation above.
        Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).MenadzerIsporuka_OsvjeziIsporuke(inValue)
        ' odgovor is assigned on every normal return. If the call throws, the caller's variable
        ' keeps the value it had before.
        odgovor = retVal.odgovor
        Return retVal.SMessgae
    End Function

    ''' <summary>
    ''' Message-level Begin. It starts the channel call and returns at once. callback runs when the
    ''' reply or a fault arrives, and asyncState comes back in the IAsyncResult.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginMenadzerIsporuka_OsvjeziIsporuke(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginMenadzerIsporuka_OsvjeziIsporuke
        Return MyBase.Channel.BeginMenadzerIsporuka_OsvjeziIsporuke(request, callback, asyncState)
    End Function
    ''' <summary>
    ''' Loose-argument Begin, used by OnBeginMenadzerIsporuka_OsvjeziIsporuke. It builds the same
    ''' ServisiRequest as the blocking form, so both paths send identical messages.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginMenadzerIsporuka_OsvjeziIsporuke(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
        inValue.FirmaID = FirmaID
        inValue.xDT = xDT
        Return CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).BeginMenadzerIsporuka_OsvjeziIsporuke(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Message-level End. It returns the whole ServisiResponse and must be given the IAsyncResult
    ''' from the matching Begin.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndMenadzerIsporuka_OsvjeziIsporuke(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndMenadzerIsporuka_OsvjeziIsporuke
        Return MyBase.Channel.EndMenadzerIsporuka_OsvjeziIsporuke(result)
    End Function
    ''' <summary>
    ''' Loose-argument End. It splits the response like the blocking form: odgovor goes out, and
    ''' SMessgae is the return value.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndMenadzerIsporuka_OsvjeziIsporuke(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef odgovor As Integer) As String
        Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).EndMenadzerIsporuka_OsvjeziIsporuke(result)
        odgovor = retVal.odgovor
        Return retVal.SMessgae
    End Function
    ''' <summary>
    ''' Begin step for InvokeAsync. Index 0 is FirmaID and index 1 is the DataTable, matching the
    ''' array built in MenadzerIsporuka_OsvjeziIsporukeAsync.
    ''' </summary>
    Private Function OnBeginMenadzerIsporuka_OsvjeziIsporuke(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim xDT As System.Data.DataTable = CType(inValues(1), System.Data.DataTable)
        Return Me.BeginMenadzerIsporuka_OsvjeziIsporuke(FirmaID, xDT, callback, asyncState)
    End Function
    ''' <summary>
    ''' End step for InvokeAsync. odgovor starts at GetDefaultValueForInitialization, which is 0 for
    ''' Integer, and the End call then overwrites it. The array puts odgovor first and the message
    ''' second, so code reading Results from the completed event args must use index 0 for odgovor
    ''' and index 1 for the message.
    ''' </summary>
    Private Function OnEndMenadzerIsporuka_OsvjeziIsporuke(ByVal result As System.IAsyncResult) As Object()
        Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
        Dim retVal As String = Me.EndMenadzerIsporuka_OsvjeziIsporuke(result, odgovor)
        Return New Object() {odgovor, retVal}
    End Function
    ''' <summary>
    ''' Raises MenadzerIsporuka_OsvjeziIsporukeCompleted only when a handler is attached. The args
    ''' wrap the two-element results array together with the error, the cancelled flag and
    ''' userState.
    ''' </summary>
    Private Sub OnMenadzerIsporuka_OsvjeziIsporukeCompleted(ByVal state As Object)
        If (Not (Me.MenadzerIsporuka_OsvjeziIsporukeCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent MenadzerIsporuka_OsvjeziIsporukeCompleted(Me, New MenadzerIsporuka_OsvjeziIsporukeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    ''' <summary>
    ''' Overload without user state; it forwards Nothing as userState.
    ''' </summary>
    Public Overloads Sub MenadzerIsporuka_OsvjeziIsporukeAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
        Me.MenadzerIsporuka_OsvjeziIsporukeAsync(FirmaID, xDT, Nothing)
    End Sub
    ''' <summary>
    ''' Event-based start. It caches the three step delegates on first use, then lets InvokeAsync
    ''' run the begin, end and completion steps in that order.
    ''' </summary>
    Public Overloads Sub MenadzerIsporuka_OsvjeziIsporukeAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
        If (Me.onBeginMenadzerIsporuka_OsvjeziIsporukeDelegate Is Nothing) Then
            Me.onBeginMenadzerIsporuka_OsvjeziIsporukeDelegate = AddressOf Me.OnBeginMenadzerIsporuka_OsvjeziIsporuke
        End If
        If (Me.onEndMenadzerIsporuka_OsvjeziIsporukeDelegate Is Nothing) Then
            Me.onEndMenadzerIsporuka_OsvjeziIsporukeDelegate = AddressOf Me.OnEndMenadzerIsporuka_OsvjeziIsporuke
        End If
        If (Me.onMenadzerIsporuka_OsvjeziIsporukeCompletedDelegate Is Nothing) Then
            Me.onMenadzerIsporuka_OsvjeziIsporukeCompletedDelegate = AddressOf Me.OnMenadzerIsporuka_OsvjeziIsporukeCompleted
        End If
        ' FirmaID and xDT are packed in the order that OnBeginMenadzerIsporuka_OsvjeziIsporuke
        ' unpacks them.
        MyBase.InvokeAsync(Me.onBeginMenadzerIsporuka_OsvjeziIsporukeDelegate, New Object() {FirmaID, xDT}, Me.onEndMenadzerIsporuka_OsvjeziIsporukeDelegate, Me.onMenadzerIsporuka_OsvjeziIsporukeCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Same shape as MenadzerIsporuka_OsvjeziIsporuke but bound to the Reversa contract operation.
    ''' The request and response types are shared, so only the channel method differs.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function MenadzerIsporuka_OsvjeziIsporukeReversa(ByVal request As LineWin.CloudRMServisi.ServisiRequest) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.MenadzerIsporuka_OsvjeziIsporukeReversa
        Return MyBase.Channel.MenadzerIsporuka_OsvjeziIsporukeReversa(request)
    End Function
    ''' <summary>
    ''' Blocking Reversa form. A reply with odgovor = 2 and SMessgae = "done" leaves 2 in the
    ''' caller's variable and returns "done".
    ''' </summary>
    Public Function MenadzerIsporuka_OsvjeziIsporukeReversa(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, <System.Runtime.InteropServices.Out()> ByRef odgovor As Integer) As String
        Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
        inValue.FirmaID = FirmaID
        inValue.xDT = xDT
        ' Goes through the interface member so the request reaches the Reversa operation on
        ' MyBase.Channel.
        Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).MenadzerIsporuka_OsvjeziIsporukeReversa(inValue)
        odgovor = retVal.odgovor
        Return retVal.SMessgae
    End Function

    ''' <summary>
    ''' Message-level Begin for the Reversa operation. The IAsyncResult it returns must be passed to
    ''' EndMenadzerIsporuka_OsvjeziIsporukeReversa, not to the non-Reversa End.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal request As LineWin.CloudRMServisi.ServisiRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginMenadzerIsporuka_OsvjeziIsporukeReversa
        Return MyBase.Channel.BeginMenadzerIsporuka_OsvjeziIsporukeReversa(request, callback, asyncState)
    End Function
    ''' <summary>
    ''' Builds the ServisiRequest the same way as the blocking Reversa form, so asynchronous and
    ''' blocking callers send the same message.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.ServisiRequest = New LineWin.CloudRMServisi.ServisiRequest()
        inValue.FirmaID = FirmaID
        inValue.xDT = xDT
        Return CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).BeginMenadzerIsporuka_OsvjeziIsporukeReversa(inValue, callback, asyncState)
    End Function
    ''' <summary>
    ''' Message-level End for Reversa; it returns the full ServisiResponse without splitting it.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponse Implements LineWin.CloudRMServisi.ICloudRMServisi.EndMenadzerIsporuka_OsvjeziIsporukeReversa
        Return MyBase.Channel.EndMenadzerIsporuka_OsvjeziIsporukeReversa(result)
    End Function
    ''' <summary>
    ''' Splits the Reversa response: odgovor goes out, and SMessgae is returned.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef odgovor As Integer) As String
        Dim retVal As LineWin.CloudRMServisi.ServisiResponse = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).EndMenadzerIsporuka_OsvjeziIsporukeReversa(result)
        odgovor = retVal.odgovor
        Return retVal.SMessgae
    End Function
    ''' <summary>
    ''' Index 0 is FirmaID and index 1 is xDT, in the order
    ''' MenadzerIsporuka_OsvjeziIsporukeReversaAsync packs them.
    ''' </summary>
    Private Function OnBeginMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim xDT As System.Data.DataTable = CType(inValues(1), System.Data.DataTable)
        Return Me.BeginMenadzerIsporuka_OsvjeziIsporukeReversa(FirmaID, xDT, callback, asyncState)
    End Function
    ''' <summary>
    ''' The results array is {odgovor, message}. odgovor is 0 before the End call fills it.
    ''' </summary>
    Private Function OnEndMenadzerIsporuka_OsvjeziIsporukeReversa(ByVal result As System.IAsyncResult) As Object()
        Dim odgovor As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
        Dim retVal As String = Me.EndMenadzerIsporuka_OsvjeziIsporukeReversa(result, odgovor)
        Return New Object() {odgovor, retVal}
    End Function
    ''' <summary>
    ''' Fires the Reversa completed event only when a handler is attached. The error, cancelled flag
    ''' and userState come from the ClientBase args.
    ''' </summary>
    Private Sub OnMenadzerIsporuka_OsvjeziIsporukeReversaCompleted(ByVal state As Object)
        If (Not (Me.MenadzerIsporuka_OsvjeziIsporukeReversaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent MenadzerIsporuka_OsvjeziIsporukeReversaCompleted(Me, New MenadzerIsporuka_OsvjeziIsporukeReversaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    ''' <summary>
    ''' Overload without user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub MenadzerIsporuka_OsvjeziIsporukeReversaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable)
        Me.MenadzerIsporuka_OsvjeziIsporukeReversaAsync(FirmaID, xDT, Nothing)
    End Sub
    ''' <summary>
    ''' The Reversa operation has its own delegate fields, separate from the non-Reversa ones, so
    ''' both operations can run on one client without sharing step methods.
    ''' </summary>
    Public Overloads Sub MenadzerIsporuka_OsvjeziIsporukeReversaAsync(ByVal FirmaID As String, ByVal xDT As System.Data.DataTable, ByVal userState As Object)
        If (Me.onBeginMenadzerIsporuka_OsvjeziIsporukeReversaDelegate Is Nothing) Then
            Me.onBeginMenadzerIsporuka_OsvjeziIsporukeReversaDelegate = AddressOf Me.OnBeginMenadzerIsporuka_OsvjeziIsporukeReversa
        End If
        If (Me.onEndMenadzerIsporuka_OsvjeziIsporukeReversaDelegate Is Nothing) Then
            Me.onEndMenadzerIsporuka_OsvjeziIsporukeReversaDelegate = AddressOf Me.OnEndMenadzerIsporuka_OsvjeziIsporukeReversa
        End If
        If (Me.onMenadzerIsporuka_OsvjeziIsporukeReversaCompletedDelegate Is Nothing) Then
            Me.onMenadzerIsporuka_OsvjeziIsporukeReversaCompletedDelegate = AddressOf Me.OnMenadzerIsporuka_OsvjeziIsporukeReversaCompleted
        End If
        ' The packing order here must match OnBeginMenadzerIsporuka_OsvjeziIsporukeReversa.
        MyBase.InvokeAsync(Me.onBeginMenadzerIsporuka_OsvjeziIsporukeReversaDelegate, New Object() {FirmaID, xDT}, Me.onEndMenadzerIsporuka_OsvjeziIsporukeReversaDelegate, Me.onMenadzerIsporuka_OsvjeziIsporukeReversaCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Message-level call for Tenderi_PopulateGridZag. It takes a RobnoPopulateRequest and returns
    ''' a ServisiResponseDT holding a DataTable and a text reply.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function Tenderi_PopulateGridZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_PopulateGridZag
        Return MyBase.Channel.Tenderi_PopulateGridZag(request)
    End Function
    ''' <summary>
    ''' Copies all seven filter values into a RobnoPopulateRequest, calls through the interface, and
    ''' returns XDT while sOdgovor receives the text reply. Mjesec, VD and Vrsta are all Short, so
    ''' swapping them at a call site still compiles but sends different filters.
    ''' </summary>
    Public Function Tenderi_PopulateGridZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
        Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
        inValue.FirmaID = FirmaID
        inValue.Godina = Godina
        inValue.Konto = Konto
        inValue.Mjesec = Mjesec
        inValue.VD = VD
        inValue.Vrsta = Vrsta
        inValue.Juzer = Juzer
        ' Goes through the interface member, so the request reaches MyBase.Channel by way of the
        ' message-level implementation above.
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).Tenderi_PopulateGridZag(inValue)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function

    ''' <summary>
    ''' Message-level Begin. The returned IAsyncResult must go to the matching
    ''' EndTenderi_PopulateGridZag.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginTenderi_PopulateGridZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_PopulateGridZag
        Return MyBase.Channel.BeginTenderi_PopulateGridZag(request, callback, asyncState)
    End Function
    ''' <summary>
    ''' Loose-argument Begin. It fills the RobnoPopulateRequest field by field exactly as the
    ''' blocking form does.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginTenderi_PopulateGridZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
        inValue.FirmaID = FirmaID
        inValue.Godina = Godina
        inValue.Konto = Konto
        inValue.Mjesec = Mjesec
        inValue.VD = VD
        inValue.Vrsta = Vrsta
        inValue.Juzer = Juzer
        Return CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).BeginTenderi_PopulateGridZag(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Message-level End; it returns the whole ServisiResponseDT.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndTenderi_PopulateGridZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_PopulateGridZag
        Return MyBase.Channel.EndTenderi_PopulateGridZag(result)
    End Function
    ''' <summary>
    ''' Loose-argument End. The table is returned and the text reply goes to sOdgovor.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndTenderi_PopulateGridZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).EndTenderi_PopulateGridZag(result)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function
    ''' <summary>
    ''' Unpacks seven values by index in the order of Tenderi_PopulateGridZagAsync: FirmaID, Godina,
    ''' Konto, Mjesec, VD, Vrsta, Juzer. Godina, Mjesec, VD and Vrsta are all Short, and FirmaID,
    ''' Konto and Juzer are all String, so a shifted index changes meaning without any cast failure.
    ''' </summary>
    Private Function OnBeginTenderi_PopulateGridZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim Godina As Short = CType(inValues(1), Short)
        Dim Konto As String = CType(inValues(2), String)
        Dim Mjesec As Short = CType(inValues(3), Short)
        Dim VD As Short = CType(inValues(4), Short)
        Dim Vrsta As Short = CType(inValues(5), Short)
        Dim Juzer As String = CType(inValues(6), String)
        Return Me.BeginTenderi_PopulateGridZag(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, callback, asyncState)
    End Function
    ''' <summary>
    ''' sOdgovor starts as Nothing, the default for String. The results order is {sOdgovor,
    ''' DataTable}, so the text reply is at index 0 and the table at index 1.
    ''' </summary>
    Private Function OnEndTenderi_PopulateGridZag(ByVal result As System.IAsyncResult) As Object()
        Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataTable = Me.EndTenderi_PopulateGridZag(result, sOdgovor)
        Return New Object() {sOdgovor, retVal}
    End Function
    ''' <summary>
    ''' Raises Tenderi_PopulateGridZagCompleted only when a handler is attached, wrapping the
    ''' two-element results with the error, cancelled flag and userState.
    ''' </summary>
    Private Sub OnTenderi_PopulateGridZagCompleted(ByVal state As Object)
        If (Not (Me.Tenderi_PopulateGridZagCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent Tenderi_PopulateGridZagCompleted(Me, New Tenderi_PopulateGridZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    ''' <summary>
    ''' Overload without user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub Tenderi_PopulateGridZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String)
        Me.Tenderi_PopulateGridZagAsync(FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer, Nothing)
    End Sub
    ''' <summary>
    ''' Caches the three step delegates on first use, then starts the call through InvokeAsync.
    ''' </summary>
    Public Overloads Sub Tenderi_PopulateGridZagAsync(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal userState As Object)
        If (Me.onBeginTenderi_PopulateGridZagDelegate Is Nothing) Then
            Me.onBeginTenderi_PopulateGridZagDelegate = AddressOf Me.OnBeginTenderi_PopulateGridZag
        End If
        If (Me.onEndTenderi_PopulateGridZagDelegate Is Nothing) Then
            Me.onEndTenderi_PopulateGridZagDelegate = AddressOf Me.OnEndTenderi_PopulateGridZag
        End If
        If (Me.onTenderi_PopulateGridZagCompletedDelegate Is Nothing) Then
            Me.onTenderi_PopulateGridZagCompletedDelegate = AddressOf Me.OnTenderi_PopulateGridZagCompleted
        End If
        ' Packing order must match OnBeginTenderi_PopulateGridZag index for index.
        MyBase.InvokeAsync(Me.onBeginTenderi_PopulateGridZagDelegate, New Object() {FirmaID, Godina, Konto, Mjesec, VD, Vrsta, Juzer}, Me.onEndTenderi_PopulateGridZagDelegate, Me.onTenderi_PopulateGridZagCompletedDelegate, userState)
    End Sub

    ''' <summary>
    ''' Message-level call for Tenderi_PopulateGridSta. It sends a ServisiRequestID and returns a
    ''' ServisiResponseDT.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function Tenderi_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.Tenderi_PopulateGridSta
        Return MyBase.Channel.Tenderi_PopulateGridSta(request)
    End Function
    ''' <summary>
    ''' Blocking form. FirmaID "F1" and ID 42 become inValue.FirmaID and inValue.ID. The returned
    ''' table is XDT, and the text reply lands in sOdgovor.
    ''' </summary>
    Public Function Tenderi_PopulateGridSta(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
        Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
        inValue.FirmaID = FirmaID
        inValue.ID = ID
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).Tenderi_PopulateGridSta(inValue)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function

    ''' <summary>
    ''' Message-level Begin. Pass the IAsyncResult to EndTenderi_PopulateGridSta.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginTenderi_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderi_PopulateGridSta
        Return MyBase.Channel.BeginTenderi_PopulateGridSta(request, callback, asyncState)
    End Function
    ''' <summary>
    ''' Builds the ServisiRequestID the same way as the blocking form.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginTenderi_PopulateGridSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
        inValue.FirmaID = FirmaID
        inValue.ID = ID
        Return CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).BeginTenderi_PopulateGridSta(inValue, callback, asyncState)
    End Function

    ''' <summary>
    ''' Message-level End; it returns the whole ServisiResponseDT.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndTenderi_PopulateGridSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderi_PopulateGridSta
        Return MyBase.Channel.EndTenderi_PopulateGridSta(result)
    End Function
    ''' <summary>
    ''' Loose-argument End. It returns the table and puts the text reply in sOdgovor.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndTenderi_PopulateGridSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).EndTenderi_PopulateGridSta(result)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function
    ''' <summary>
    ''' Begin step. FirmaID is at index 0 and ID at index 1, matching Tenderi_PopulateGridStaAsync.
    ''' </summary>
    Private Function OnBeginTenderi_PopulateGridSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim ID As Integer = CType(inValues(1), Integer)
        Return Me.BeginTenderi_PopulateGridSta(FirmaID, ID, callback, asyncState)
    End Function
    ''' <summary>
    ''' End step. It returns {sOdgovor, table}, and sOdgovor is Nothing until the End call assigns
    ''' it.
    ''' </summary>
    Private Function OnEndTenderi_PopulateGridSta(ByVal result As System.IAsyncResult) As Object()
        Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataTable = Me.EndTenderi_PopulateGridSta(result, sOdgovor)
        Return New Object() {sOdgovor, retVal}
    End Function
    ''' <summary>
    ''' Raises Tenderi_PopulateGridStaCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnTenderi_PopulateGridStaCompleted(ByVal state As Object)
        If (Not (Me.Tenderi_PopulateGridStaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
            RaiseEvent Tenderi_PopulateGridStaCompleted(Me, New Tenderi_PopulateGridStaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    ''' <summary>
    ''' Overload without user state; it forwards Nothing.
    ''' </summary>
    Public Overloads Sub Tenderi_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ID As Integer)
        Me.Tenderi_PopulateGridStaAsync(FirmaID, ID, Nothing)
    End Sub
    ''' <summary>
    ''' Caches the step delegates on first use and reuses them for later calls on this client.
    ''' </summary>
    Public Overloads Sub Tenderi_PopulateGridStaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal userState As Object)
        If (Me.onBeginTenderi_PopulateGridStaDelegate Is Nothing) Then
            Me.onBeginTenderi_PopulateGridStaDelegate = AddressOf Me.OnBeginTenderi_PopulateGridSta
        End If
        If (Me.onEndTenderi_PopulateGridStaDelegate Is Nothing) Then
            Me.onEndTenderi_PopulateGridStaDelegate = AddressOf Me.OnEndTenderi_PopulateGridSta
        End If
        If (Me.onTenderi_PopulateGridStaCompletedDelegate Is Nothing) Then
            Me.onTenderi_PopulateGridStaCompletedDelegate = AddressOf Me.OnTenderi_PopulateGridStaCompleted
        End If
        ' FirmaID and ID are packed in the order OnBeginTenderi_PopulateGridSta reads them.
        MyBase.InvokeAsync(Me.onBeginTenderi_PopulateGridStaDelegate, New Object() {FirmaID, ID}, Me.onEndTenderi_PopulateGridStaDelegate, Me.onTenderi_PopulateGridStaCompletedDelegate, userState)
    End Sub


    ''' <summary>
    ''' TenderiOdobrenja_PopulateGridSta uses the same ServisiRequestID and ServisiResponseDT types
    ''' as Tenderi_PopulateGridSta, so the two differ only in which contract operation the channel
    ''' invokes.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function TenderiOdobrenja_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.TenderiOdobrenja_PopulateGridSta
        Return MyBase.Channel.TenderiOdobrenja_PopulateGridSta(request)
    End Function
    ''' <summary>
    ''' Blocking form. It fills FirmaID and ID, calls through the interface, returns XDT and sets
    ''' sOdgovor from the reply.
    ''' </summary>
    Public Function TenderiOdobrenja_PopulateGridSta(ByVal FirmaID As String, ByVal ID As Integer, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
        Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
        inValue.FirmaID = FirmaID
        inValue.ID = ID
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).TenderiOdobrenja_PopulateGridSta(inValue)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function

    ''' <summary>
    ''' Message-level Begin. The IAsyncResult must go to EndTenderiOdobrenja_PopulateGridSta, not to
    ''' the Tenderi End.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginTenderiOdobrenja_PopulateGridSta(ByVal request As LineWin.CloudRMServisi.ServisiRequestID, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginTenderiOdobrenja_PopulateGridSta
        Return MyBase.Channel.BeginTenderiOdobrenja_PopulateGridSta(request, callback, asyncState)
    End Function
    ''' <summary>
    ''' Builds the same ServisiRequestID as the blocking form before starting the call.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function BeginTenderiOdobrenja_PopulateGridSta(ByVal FirmaID As String, ByVal ID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim inValue As LineWin.CloudRMServisi.ServisiRequestID = New LineWin.CloudRMServisi.ServisiRequestID()
        inValue.FirmaID = FirmaID
        inValue.ID = ID
        Return CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).BeginTenderiOdobrenja_PopulateGridSta(inValue, callback, asyncState)
    End Function
    ''' <summary>
    ''' Message-level End; it returns the full response.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndTenderiOdobrenja_PopulateGridSta(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndTenderiOdobrenja_PopulateGridSta
        Return MyBase.Channel.EndTenderiOdobrenja_PopulateGridSta(result)
    End Function
    ''' <summary>
    ''' Splits the response: the table is returned and the text reply goes to sOdgovor.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Advanced)>
    Function EndTenderiOdobrenja_PopulateGridSta(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.Out()> ByRef sOdgovor As String) As System.Data.DataTable
        Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me, LineWin.CloudRMServisi.ICloudRMServisi).EndTenderiOdobrenja_PopulateGridSta(result)
        sOdgovor = retVal.sOdgovor
        Return retVal.XDT
    End Function
    ''' <summary>
    ''' Begin step. FirmaID is at index 0 and ID at index 1, so any InvokeAsync caller using this
    ''' step must pack the array in that order.
    ''' </summary>
    Private Function OnBeginTenderiOdobrenja_PopulateGridSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0), String)
        Dim ID As Integer = CType(inValues(1), Integer)
        Return Me.BeginTenderiOdobrenja_PopulateGridSta(FirmaID, ID, callback, asyncState)
    End Function
    ''' <summary>
    ''' End step. It returns {sOdgovor, table}, and sOdgovor stays Nothing until the End call
    ''' assigns it.
    ''' </summary>
    Private Function OnEndTenderiOdobrenja_PopulateGridSta(ByVal result As System.IAsyncResult) As Object()
        Dim sOdgovor As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataTable = Me.EndTenderiOdobrenja_PopulateGridSta(result, sOdgovor)
        Return New Object() {sOdgovor, retVal}
    End Function
End Class
End Namespace
