' Exposes remote service operations in three calling styles: a blocking method that forwards
' straight to the WCF channel, a Begin/End pair that forwards the IAsyncResult pattern, and an
' event-based Async method that drives the Begin/End pair through ClientBase.InvokeAsync. For the
' event-based style, each Async method fills three cached delegates on first use and packs its
' arguments into an Object array. InvokeAsync hands that array to the OnBegin method, which
' unpacks it by index, and the OnEnd method collects the outputs into a results array. The
' OnCompleted method then raises the matching Completed event with those results, any error, the
' cancel flag and the caller's userState. Packing order in each Async method must match the
' unpacking order in its OnBegin method. LoadZag uses a request/response message pair, so extra
' overloads wrap RobnoRequest and unwrap RobnoResponse around the plain parameters.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Starts DaLiUlaznaFakturaVecPostoji without blocking the caller. The eight arguments go
        ''' into one Object array, FirmaID at index 0 through brojKalk at index 7. The begin
        ''' delegate receives this array as inValues, so these positions are the contract between
        ''' the two methods. userState is carried unchanged to the Completed event, so callers can
        ''' tell concurrent calls apart.
        ''' </summary>
        Public Overloads Sub DaLiUlaznaFakturaVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal PARTNER As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String, ByVal userState As Object)
            ' Each delegate is created only while its field is still Nothing, so repeated calls on
            ' the same client instance reuse one delegate per role.
            If (Me.onBeginDaLiUlaznaFakturaVecPostojiDelegate Is Nothing) Then
                Me.onBeginDaLiUlaznaFakturaVecPostojiDelegate = AddressOf Me.OnBeginDaLiUlaznaFakturaVecPostoji
            End If
            If (Me.onEndDaLiUlaznaFakturaVecPostojiDelegate Is Nothing) Then
                Me.onEndDaLiUlaznaFakturaVecPostojiDelegate = AddressOf Me.OnEndDaLiUlaznaFakturaVecPostoji
            End If
            If (Me.onDaLiUlaznaFakturaVecPostojiCompletedDelegate Is Nothing) Then
                Me.onDaLiUlaznaFakturaVecPostojiCompletedDelegate = AddressOf Me.OnDaLiUlaznaFakturaVecPostojiCompleted
            End If
            ' InvokeAsync calls the begin delegate now and the end delegate when the channel
            ' finishes. It then posts the completed delegate with an InvokeAsyncCompletedEventArgs
            ' built from the end delegate's Object array.
            Me.InvokeAsync(Me.onBeginDaLiUlaznaFakturaVecPostojiDelegate, New Object() {FirmaID, Skladiste, idZagZbogModify, brojFakture, PARTNER, godinaDokumenta, VD, brojKalk}, Me.onEndDaLiUlaznaFakturaVecPostojiDelegate, Me.onDaLiUlaznaFakturaVecPostojiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call. Because sMessage is ByRef, the service's message text replaces the
        ''' caller's variable when the call returns, alongside the returned DataSet.
        ''' </summary>
        Public Function PopulateGridKopiranjePredracuna(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateGridKopiranjePredracuna
            Return MyBase.Channel.PopulateGridKopiranjePredracuna(FirmaID, SkladID, OdDatuma, DoDatuma, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the IAsyncResult pair; it returns before the reply exists. The outgoing
        ''' message value therefore reaches the caller through EndPopulateGridKopiranjePredracuna's
        ''' sMessage, not through this ByRef argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridKopiranjePredracuna(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateGridKopiranjePredracuna
            Return MyBase.Channel.BeginPopulateGridKopiranjePredracuna(FirmaID, SkladID, OdDatuma, DoDatuma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from the matching Begin call. It waits if the call has not
        ''' finished, then writes the service's message into sMessage and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridKopiranjePredracuna(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateGridKopiranjePredracuna
            Return MyBase.Channel.EndPopulateGridKopiranjePredracuna(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array built by PopulateGridKopiranjePredracunaAsync: index 0 FirmaID, 1
        ''' SkladID, 2 OdDatuma, 3 DoDatuma, 4 sMessage. Option Strict requires the explicit CType
        ''' on each boxed value. Each cast matches the type that was boxed, e.g. the Integer SkladID
        ''' boxed at index 1 unboxes back to Integer.
        ''' </summary>
        Private Function OnBeginPopulateGridKopiranjePredracuna(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SkladID As Integer = CType(inValues(1),Integer)
            Dim OdDatuma As Date = CType(inValues(2),Date)
            Dim DoDatuma As Date = CType(inValues(3),Date)
            ' sMessage is a local copy here, so anything the Begin call writes into it is
            ' discarded. The service's output message reaches the caller only through
            ' OnEndPopulateGridKopiranjePredracuna.
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginPopulateGridKopiranjePredracuna(FirmaID, SkladID, OdDatuma, DoDatuma, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the channel call finishes and returns the Object array that InvokeAsync stores
        ''' as the completed args' Results.
        ''' </summary>
        Private Function OnEndPopulateGridKopiranjePredracuna(ByVal result As System.IAsyncResult) As Object()
            ' Starts from the default String, Nothing, because EndPopulateGridKopiranjePredracuna
            ' overwrites it through its ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retval As System.Data.DataSet = Me.EndPopulateGridKopiranjePredracuna(sMessage, result)
            ' Order matters: this array becomes e.Results, so the message sits at index 0 and the
            ' DataSet at index 1 for anything reading by position.
            Return New Object() {sMessage, retval}
        End Function
        
        ''' <summary>
        ''' state is the InvokeAsyncCompletedEventArgs that InvokeAsync built from the end
        ''' delegate's output.
        ''' </summary>
        Private Sub OnPopulateGridKopiranjePredracunaCompleted(ByVal state As Object)
            ' PopulateGridKopiranjePredracunaCompletedEvent is the event's hidden backing field.
            ' With no handler attached, the results and any error are dropped without notice.
            If (Not (Me.PopulateGridKopiranjePredracunaCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing its own completed-args type as state.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' e.Error holds any exception thrown while ending the call, so handlers should
                ' check it before reading the results.
                RaiseEvent PopulateGridKopiranjePredracunaCompleted(Me, New PopulateGridKopiranjePredracunaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same call with Nothing as userState; the Completed event then reports a Nothing
        ''' UserState.
        ''' </summary>
        Public Overloads Sub PopulateGridKopiranjePredracunaAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal sMessage As String)
            Me.PopulateGridKopiranjePredracunaAsync(FirmaID, SkladID, OdDatuma, DoDatuma, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Unlike the blocking method, sMessage is ByVal here. It goes to the service only as
        ''' input, and the returned message appears in the Completed event's results.
        ''' </summary>
        Public Overloads Sub PopulateGridKopiranjePredracunaAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPopulateGridKopiranjePredracunaDelegate Is Nothing) Then
                Me.onBeginPopulateGridKopiranjePredracunaDelegate = AddressOf Me.OnBeginPopulateGridKopiranjePredracuna
            End If
            If (Me.onEndPopulateGridKopiranjePredracunaDelegate Is Nothing) Then
                Me.onEndPopulateGridKopiranjePredracunaDelegate = AddressOf Me.OnEndPopulateGridKopiranjePredracuna
            End If
            If (Me.onPopulateGridKopiranjePredracunaCompletedDelegate Is Nothing) Then
                Me.onPopulateGridKopiranjePredracunaCompletedDelegate = AddressOf Me.OnPopulateGridKopiranjePredracunaCompleted
            End If
            ' The order {FirmaID, SkladID, OdDatuma, DoDatuma, sMessage} must match the index
            ' reads in OnBeginPopulateGridKopiranjePredracuna; reordering either side silently
            ' swaps values or fails a cast.
            Me.InvokeAsync(Me.onBeginPopulateGridKopiranjePredracunaDelegate, New Object() {FirmaID, SkladID, OdDatuma, DoDatuma, sMessage}, Me.onEndPopulateGridKopiranjePredracunaDelegate, Me.onPopulateGridKopiranjePredracunaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends FirmaID, NizZags and NoviDatum as given, with no checks on this
        ''' side, and returns the service's String reply.
        ''' </summary>
        Public Function KopiranjePredracuna_Kreiraj(ByVal FirmaID As String, ByVal NizZags As String, ByVal NoviDatum As Date) As String Implements LineWin.CloudRM.ICloudRM.KopiranjePredracuna_Kreiraj
            Return MyBase.Channel.KopiranjePredracuna_Kreiraj(FirmaID, NizZags, NoviDatum)
        End Function
        
        ''' <summary>
        ''' Starts the same operation; the String reply is obtained later by passing the returned
        ''' IAsyncResult to EndKopiranjePredracuna_Kreiraj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKopiranjePredracuna_Kreiraj(ByVal FirmaID As String, ByVal NizZags As String, ByVal NoviDatum As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginKopiranjePredracuna_Kreiraj
            Return MyBase.Channel.BeginKopiranjePredracuna_Kreiraj(FirmaID, NizZags, NoviDatum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and returns the String reply for the IAsyncResult from
        ''' BeginKopiranjePredracuna_Kreiraj.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKopiranjePredracuna_Kreiraj(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndKopiranjePredracuna_Kreiraj
            Return MyBase.Channel.EndKopiranjePredracuna_Kreiraj(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, NizZags and NoviDatum back from indices 0, 1 and 2 of the array packed by
        ''' KopiranjePredracuna_KreirajAsync.
        ''' </summary>
        Private Function OnBeginKopiranjePredracuna_Kreiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim NizZags As String = CType(inValues(1),String)
            Dim NoviDatum As Date = CType(inValues(2),Date)
            Return Me.BeginKopiranjePredracuna_Kreiraj(FirmaID, NizZags, NoviDatum, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single String reply so the completed args hold it at Results(0).
        ''' </summary>
        Private Function OnEndKopiranjePredracuna_Kreiraj(ByVal result As System.IAsyncResult) As Object()
            Dim retval As String = Me.EndKopiranjePredracuna_Kreiraj(result)
            Return New Object() {retval}
        End Function
        
        Private Sub OnKopiranjePredracuna_KreirajCompleted(ByVal state As Object)
            ' Without a subscribed handler, the finished call's reply and any error are discarded.
            If (Not (Me.KopiranjePredracuna_KreirajCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Error, Cancelled and UserState are copied unchanged from InvokeAsync's args into
                ' the operation-specific event args.
                RaiseEvent KopiranjePredracuna_KreirajCompleted(Me, New KopiranjePredracuna_KreirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub KopiranjePredracuna_KreirajAsync(ByVal FirmaID As String, ByVal NizZags As String, ByVal NoviDatum As Date)
            Me.KopiranjePredracuna_KreirajAsync(FirmaID, NizZags, NoviDatum, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching and index contract as the other Async methods:
        ''' FirmaID at 0, NizZags at 1, NoviDatum at 2.
        ''' </summary>
        Public Overloads Sub KopiranjePredracuna_KreirajAsync(ByVal FirmaID As String, ByVal NizZags As String, ByVal NoviDatum As Date, ByVal userState As Object)
            If (Me.onBeginKopiranjePredracuna_KreirajDelegate Is Nothing) Then
                Me.onBeginKopiranjePredracuna_KreirajDelegate = AddressOf Me.OnBeginKopiranjePredracuna_Kreiraj
            End If
            If (Me.onEndKopiranjePredracuna_KreirajDelegate Is Nothing) Then
                Me.onEndKopiranjePredracuna_KreirajDelegate = AddressOf Me.OnEndKopiranjePredracuna_Kreiraj
            End If
            If (Me.onKopiranjePredracuna_KreirajCompletedDelegate Is Nothing) Then
                Me.onKopiranjePredracuna_KreirajCompletedDelegate = AddressOf Me.OnKopiranjePredracuna_KreirajCompleted
            End If
            ' Returns at once; the result arrives only through
            ' KopiranjePredracuna_KreirajCompleted.
            Me.InvokeAsync(Me.onBeginKopiranjePredracuna_KreirajDelegate, New Object() {FirmaID, NizZags, NoviDatum}, Me.onEndKopiranjePredracuna_KreirajDelegate, Me.onKopiranjePredracuna_KreirajCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; FirmaID, RMZ_ID, RMZ_PARTNER and VD are forwarded unchanged and the
        ''' service's String reply is returned.
        ''' </summary>
        Public Function Fakture_PovratRobe_OsvjeziPredhodneCijene(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_PARTNER As String, ByVal VD As Short) As String Implements LineWin.CloudRM.ICloudRM.Fakture_PovratRobe_OsvjeziPredhodneCijene
            Return MyBase.Channel.Fakture_PovratRobe_OsvjeziPredhodneCijene(FirmaID, RMZ_ID, RMZ_PARTNER, VD)
        End Function
        
        ''' <summary>
        ''' Begin half; pair it with EndFakture_PovratRobe_OsvjeziPredhodneCijene using the
        ''' IAsyncResult it returns.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_PovratRobe_OsvjeziPredhodneCijene(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_PARTNER As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFakture_PovratRobe_OsvjeziPredhodneCijene
            Return MyBase.Channel.BeginFakture_PovratRobe_OsvjeziPredhodneCijene(FirmaID, RMZ_ID, RMZ_PARTNER, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of the call started by the matching Begin, waiting if it is
        ''' still running.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_PovratRobe_OsvjeziPredhodneCijene(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFakture_PovratRobe_OsvjeziPredhodneCijene
            Return MyBase.Channel.EndFakture_PovratRobe_OsvjeziPredhodneCijene(result)
        End Function
        
        ''' <summary>
        ''' Indices 0 to 3 hold FirmaID, RMZ_ID, RMZ_PARTNER and VD. VD was boxed as a Short, so
        ''' CType to Short unboxes it without conversion.
        ''' </summary>
        Private Function OnBeginFakture_PovratRobe_OsvjeziPredhodneCijene(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim RMZ_ID As Integer = CType(inValues(1),Integer)
            Dim RMZ_PARTNER As String = CType(inValues(2),String)
            Dim VD As Short = CType(inValues(3),Short)
            Return Me.BeginFakture_PovratRobe_OsvjeziPredhodneCijene(FirmaID, RMZ_ID, RMZ_PARTNER, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array; the String reply becomes Results(0).
        ''' </summary>
        Private Function OnEndFakture_PovratRobe_OsvjeziPredhodneCijene(ByVal result As System.IAsyncResult) As Object()
            Dim retval As String = Me.EndFakture_PovratRobe_OsvjeziPredhodneCijene(result)
            Return New Object() {retval}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_PovratRobe_OsvjeziPredhodneCijeneCompleted only when a handler is
        ''' attached; otherwise the outcome is ignored.
        ''' </summary>
        Private Sub OnFakture_PovratRobe_OsvjeziPredhodneCijeneCompleted(ByVal state As Object)
            If (Not (Me.Fakture_PovratRobe_OsvjeziPredhodneCijeneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_PovratRobe_OsvjeziPredhodneCijeneCompleted(Me, New Fakture_PovratRobe_OsvjeziPredhodneCijeneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState; it delegates with Nothing.
        ''' </summary>
        Public Overloads Sub Fakture_PovratRobe_OsvjeziPredhodneCijeneAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_PARTNER As String, ByVal VD As Short)
            Me.Fakture_PovratRobe_OsvjeziPredhodneCijeneAsync(FirmaID, RMZ_ID, RMZ_PARTNER, VD, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array order FirmaID, RMZ_ID, RMZ_PARTNER, VD must stay aligned with
        ''' OnBeginFakture_PovratRobe_OsvjeziPredhodneCijene.
        ''' </summary>
        Public Overloads Sub Fakture_PovratRobe_OsvjeziPredhodneCijeneAsync(ByVal FirmaID As String, ByVal RMZ_ID As Integer, ByVal RMZ_PARTNER As String, ByVal VD As Short, ByVal userState As Object)
            If (Me.onBeginFakture_PovratRobe_OsvjeziPredhodneCijeneDelegate Is Nothing) Then
                Me.onBeginFakture_PovratRobe_OsvjeziPredhodneCijeneDelegate = AddressOf Me.OnBeginFakture_PovratRobe_OsvjeziPredhodneCijene
            End If
            If (Me.onEndFakture_PovratRobe_OsvjeziPredhodneCijeneDelegate Is Nothing) Then
                Me.onEndFakture_PovratRobe_OsvjeziPredhodneCijeneDelegate = AddressOf Me.OnEndFakture_PovratRobe_OsvjeziPredhodneCijene
            End If
            If (Me.onFakture_PovratRobe_OsvjeziPredhodneCijeneCompletedDelegate Is Nothing) Then
                Me.onFakture_PovratRobe_OsvjeziPredhodneCijeneCompletedDelegate = AddressOf Me.OnFakture_PovratRobe_OsvjeziPredhodneCijeneCompleted
            End If
            Me.InvokeAsync(Me.onBeginFakture_PovratRobe_OsvjeziPredhodneCijeneDelegate, New Object() {FirmaID, RMZ_ID, RMZ_PARTNER, VD}, Me.onEndFakture_PovratRobe_OsvjeziPredhodneCijeneDelegate, Me.onFakture_PovratRobe_OsvjeziPredhodneCijeneCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call returning the DataSet the service builds for FirmaID, SkladID, GK and
        ''' NaDan.
        ''' </summary>
        Public Function FaktureStavke_InvRazlike_PopulateGrid(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal GK As Short, ByVal NaDan As Date) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.FaktureStavke_InvRazlike_PopulateGrid
            Return MyBase.Channel.FaktureStavke_InvRazlike_PopulateGrid(FirmaID, SkladID, GK, NaDan)
        End Function
        
        ''' <summary>
        ''' Begin half; the DataSet is retrieved later through
        ''' EndFaktureStavke_InvRazlike_PopulateGrid.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureStavke_InvRazlike_PopulateGrid(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal GK As Short, ByVal NaDan As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFaktureStavke_InvRazlike_PopulateGrid
            Return MyBase.Channel.BeginFaktureStavke_InvRazlike_PopulateGrid(FirmaID, SkladID, GK, NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and returns the DataSet for the IAsyncResult from the matching Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureStavke_InvRazlike_PopulateGrid(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndFaktureStavke_InvRazlike_PopulateGrid
            Return MyBase.Channel.EndFaktureStavke_InvRazlike_PopulateGrid(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID at 0, SkladID at 1, GK at 2 and NaDan at 3. GK is a Short and SkladID an
        ''' Integer, so swapping their positions in the Async method would fail these casts.
        ''' </summary>
        Private Function OnBeginFaktureStavke_InvRazlike_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim SkladID As Integer = CType(inValues(1),Integer)
            Dim GK As Short = CType(inValues(2),Short)
            Dim NaDan As Date = CType(inValues(3),Date)
            Return Me.BeginFaktureStavke_InvRazlike_PopulateGrid(FirmaID, SkladID, GK, NaDan, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Places the DataSet at Results(0) of the completed args.
        ''' </summary>
        Private Function OnEndFaktureStavke_InvRazlike_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim retval As System.Data.DataSet = Me.EndFaktureStavke_InvRazlike_PopulateGrid(result)
            Return New Object() {retval}
        End Function
        
        ''' <summary>
        ''' Raises the grid event only when a handler exists, copying Error, Cancelled and UserState
        ''' through.
        ''' </summary>
        Private Sub OnFaktureStavke_InvRazlike_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.FaktureStavke_InvRazlike_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureStavke_InvRazlike_PopulateGridCompleted(Me, New FaktureStavke_InvRazlike_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub FaktureStavke_InvRazlike_PopulateGridAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal GK As Short, ByVal NaDan As Date)
            Me.FaktureStavke_InvRazlike_PopulateGridAsync(FirmaID, SkladID, GK, NaDan, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, SkladID, GK and NaDan in the order
        ''' OnBeginFaktureStavke_InvRazlike_PopulateGrid reads them, after filling any missing
        ''' cached delegates.
        ''' </summary>
        Public Overloads Sub FaktureStavke_InvRazlike_PopulateGridAsync(ByVal FirmaID As String, ByVal SkladID As Integer, ByVal GK As Short, ByVal NaDan As Date, ByVal userState As Object)
            If (Me.onBeginFaktureStavke_InvRazlike_PopulateGridDelegate Is Nothing) Then
                Me.onBeginFaktureStavke_InvRazlike_PopulateGridDelegate = AddressOf Me.OnBeginFaktureStavke_InvRazlike_PopulateGrid
            End If
            If (Me.onEndFaktureStavke_InvRazlike_PopulateGridDelegate Is Nothing) Then
                Me.onEndFaktureStavke_InvRazlike_PopulateGridDelegate = AddressOf Me.OnEndFaktureStavke_InvRazlike_PopulateGrid
            End If
            If (Me.onFaktureStavke_InvRazlike_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onFaktureStavke_InvRazlike_PopulateGridCompletedDelegate = AddressOf Me.OnFaktureStavke_InvRazlike_PopulateGridCompleted
            End If
            Me.InvokeAsync(Me.onBeginFaktureStavke_InvRazlike_PopulateGridDelegate, New Object() {FirmaID, SkladID, GK, NaDan}, Me.onEndFaktureStavke_InvRazlike_PopulateGridDelegate, Me.onFaktureStavke_InvRazlike_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the DataSet DSStavke together with FrimaID, ZagID, SkladID, VS
        ''' and VD, and returns the service's String reply.
        ''' </summary>
        Public Function FaktureStavke_InvRazlike_NapraviStavke(ByVal FrimaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal DSStavke As System.Data.DataSet) As String Implements LineWin.CloudRM.ICloudRM.FaktureStavke_InvRazlike_NapraviStavke
            Return MyBase.Channel.FaktureStavke_InvRazlike_NapraviStavke(FrimaID, ZagID, SkladID, VS, VD, DSStavke)
        End Function
        
        ''' <summary>
        ''' Begin half; DSStavke is handed to the channel along with the scalar arguments.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFaktureStavke_InvRazlike_NapraviStavke(ByVal FrimaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal DSStavke As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginFaktureStavke_InvRazlike_NapraviStavke
            Return MyBase.Channel.BeginFaktureStavke_InvRazlike_NapraviStavke(FrimaID, ZagID, SkladID, VS, VD, DSStavke, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply of the call started by
        ''' BeginFaktureStavke_InvRazlike_NapraviStavke.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFaktureStavke_InvRazlike_NapraviStavke(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndFaktureStavke_InvRazlike_NapraviStavke
            Return MyBase.Channel.EndFaktureStavke_InvRazlike_NapraviStavke(result)
        End Function
        
        ''' <summary>
        ''' Unpacks six values: FrimaID 0, ZagID 1, SkladID 2, VS 3, VD 4, DSStavke 5.
        ''' </summary>
        Private Function OnBeginFaktureStavke_InvRazlike_NapraviStavke(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FrimaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim SkladID As Integer = CType(inValues(2),Integer)
            Dim VS As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            ' The array holds a reference, so the same DataSet instance the caller passed to the
            ' Async method is handed to the Begin call here.
            Dim DSStavke As System.Data.DataSet = CType(inValues(5),System.Data.DataSet)
            Return Me.BeginFaktureStavke_InvRazlike_NapraviStavke(FrimaID, ZagID, SkladID, VS, VD, DSStavke, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The String reply becomes Results(0).
        ''' </summary>
        Private Function OnEndFaktureStavke_InvRazlike_NapraviStavke(ByVal result As System.IAsyncResult) As Object()
            Dim retval As String = Me.EndFaktureStavke_InvRazlike_NapraviStavke(result)
            Return New Object() {retval}
        End Function
        
        ''' <summary>
        ''' As with the other completed handlers, nothing is raised unless a handler is subscribed.
        ''' </summary>
        Private Sub OnFaktureStavke_InvRazlike_NapraviStavkeCompleted(ByVal state As Object)
            If (Not (Me.FaktureStavke_InvRazlike_NapraviStavkeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent FaktureStavke_InvRazlike_NapraviStavkeCompleted(Me, New FaktureStavke_InvRazlike_NapraviStavkeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub FaktureStavke_InvRazlike_NapraviStavkeAsync(ByVal FrimaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal DSStavke As System.Data.DataSet)
            Me.FaktureStavke_InvRazlike_NapraviStavkeAsync(FrimaID, ZagID, SkladID, VS, VD, DSStavke, Nothing)
        End Sub
        
        ''' <summary>
        ''' Array order {FrimaID, ZagID, SkladID, VS, VD, DSStavke} must match the six index reads
        ''' in OnBeginFaktureStavke_InvRazlike_NapraviStavke.
        ''' </summary>
        Public Overloads Sub FaktureStavke_InvRazlike_NapraviStavkeAsync(ByVal FrimaID As String, ByVal ZagID As Integer, ByVal SkladID As Integer, ByVal VS As Short, ByVal VD As Short, ByVal DSStavke As System.Data.DataSet, ByVal userState As Object)
            If (Me.onBeginFaktureStavke_InvRazlike_NapraviStavkeDelegate Is Nothing) Then
                Me.onBeginFaktureStavke_InvRazlike_NapraviStavkeDelegate = AddressOf Me.OnBeginFaktureStavke_InvRazlike_NapraviStavke
            End If
            If (Me.onEndFaktureStavke_InvRazlike_NapraviStavkeDelegate Is Nothing) Then
                Me.onEndFaktureStavke_InvRazlike_NapraviStavkeDelegate = AddressOf Me.OnEndFaktureStavke_InvRazlike_NapraviStavke
            End If
            If (Me.onFaktureStavke_InvRazlike_NapraviStavkeCompletedDelegate Is Nothing) Then
                Me.onFaktureStavke_InvRazlike_NapraviStavkeCompletedDelegate = AddressOf Me.OnFaktureStavke_InvRazlike_NapraviStavkeCompleted
            End If
            Me.InvokeAsync(Me.onBeginFaktureStavke_InvRazlike_NapraviStavkeDelegate, New Object() {FrimaID, ZagID, SkladID, VS, VD, DSStavke}, Me.onEndFaktureStavke_InvRazlike_NapraviStavkeDelegate, Me.onFaktureStavke_InvRazlike_NapraviStavkeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of LoadZag: the whole RobnoRequest goes out and the whole
        ''' RobnoResponse comes back. It is marked Advanced for editor browsing, leaving the
        ''' unwrapped overload below as the usual entry point.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function LoadZag(ByVal request As LineWin.CloudRM.RobnoRequest) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.LoadZag
            Return MyBase.Channel.LoadZag(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped overload: builds a RobnoRequest from the three parameters, sends it through
        ''' the contract method, and splits the RobnoResponse into sMessage and the returned table.
        ''' OutAttribute marks sMessage as output only, so any value the caller put in it is
        ''' replaced.
        ''' </summary>
        Public Function LoadZag(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRM.RobnoRequest = New LineWin.CloudRM.RobnoRequest()
            inValue.FirmaID = FirmaID
            inValue.Niz = Niz
            inValue.xTip = xTip
            ' Casting Me to ICloudRM dispatches to the Implements LoadZag above, which forwards
            ' the request to the channel.
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).LoadZag(inValue)
            ' Message and data both come from the same response object: for example, a response
            ' whose sMessage is non-empty and whose retDS is Nothing reaches the caller as exactly
            ' that pair.
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Contract-level Begin that takes the already built RobnoRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZag(ByVal request As LineWin.CloudRM.RobnoRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginLoadZag
            Return MyBase.Channel.BeginLoadZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same RobnoRequest as the blocking overload and starts the call. The
        ''' IAsyncResult can be finished with either EndLoadZag overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginLoadZag(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRM.RobnoRequest = New LineWin.CloudRM.RobnoRequest()
            inValue.FirmaID = FirmaID
            inValue.Niz = Niz
            inValue.xTip = xTip
            ' Goes through the interface so the Implements BeginLoadZag, and from there the
            ' channel, handles the request.
            Return CType(Me,LineWin.CloudRM.ICloudRM).BeginLoadZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Contract-level End returning the whole RobnoResponse.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZag(ByVal result As System.IAsyncResult) As LineWin.CloudRM.RobnoResponse Implements LineWin.CloudRM.ICloudRM.EndLoadZag
            Return MyBase.Channel.EndLoadZag(result)
        End Function
        
        ''' <summary>
        ''' Unwrapped End: finishes the call through the contract EndLoadZag and splits the response
        ''' the same way the blocking LoadZag does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndLoadZag(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim retVal As LineWin.CloudRM.RobnoResponse = CType(Me,LineWin.CloudRM.ICloudRM).EndLoadZag(result)
            sMessage = retVal.sMessage
            Return retVal.retDS
        End Function
        
        ''' <summary>
        ''' Reads FirmaID, Niz and xTip from indices 0, 1 and 2, then starts the call through the
        ''' unwrapped BeginLoadZag.
        ''' </summary>
        Private Function OnBeginLoadZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Niz As String = CType(inValues(1),String)
            Dim xTip As Short = CType(inValues(2),Short)
            Return Me.BeginLoadZag(FirmaID, Niz, xTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Uses the unwrapped EndLoadZag, so Results holds {sMessage, DataTable} rather than the
        ''' RobnoResponse: message at index 0, table at index 1.
        ''' </summary>
        Private Function OnEndLoadZag(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the default String, Nothing, because the unwrapped EndLoadZag always
            ' assigns it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retval As System.Data.DataTable = Me.EndLoadZag(result, sMessage)
            Return New Object() {sMessage, retval}
        End Function
        
        ''' <summary>
        ''' Raises LoadZagCompleted only when a handler is attached, passing the two-element results
        ''' array and any error.
        ''' </summary>
        Private Sub OnLoadZagCompleted(ByVal state As Object)
            If (Not (Me.LoadZagCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent LoadZagCompleted(Me, New LoadZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LoadZagAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short)
            Me.LoadZagAsync(FirmaID, Niz, xTip, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs FirmaID, Niz and xTip for OnBeginLoadZag, creating any missing delegates first.
        ''' </summary>
        Public Overloads Sub LoadZagAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal userState As Object)
            If (Me.onBeginLoadZagDelegate Is Nothing) Then
                Me.onBeginLoadZagDelegate = AddressOf Me.OnBeginLoadZag
            End If
            If (Me.onEndLoadZagDelegate Is Nothing) Then
                Me.onEndLoadZagDelegate = AddressOf Me.OnEndLoadZag
            End If
            If (Me.onLoadZagCompletedDelegate Is Nothing) Then
                Me.onLoadZagCompletedDelegate = AddressOf Me.OnLoadZagCompleted
            End If
            ' Returns immediately; the message and table arrive only through LoadZagCompleted.
            Me.InvokeAsync(Me.onBeginLoadZagDelegate, New Object() {FirmaID, Niz, xTip}, Me.onEndLoadZagDelegate, Me.onLoadZagCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; xNiz, bImaDDC and VD are passed through unchanged and the service's
        ''' String reply is returned.
        ''' </summary>
        Public Function DeleteZag(ByVal FirmaID As String, ByVal xNiz As String, ByVal bImaDDC As Boolean, ByVal VD As Short) As String Implements LineWin.CloudRM.ICloudRM.DeleteZag
            Return MyBase.Channel.DeleteZag(FirmaID, xNiz, bImaDDC, VD)
        End Function
        
        ''' <summary>
        ''' Begin half of DeleteZag; pair it with EndDeleteZag using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteZag(ByVal FirmaID As String, ByVal xNiz As String, ByVal bImaDDC As Boolean, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDeleteZag
            Return MyBase.Channel.BeginDeleteZag(FirmaID, xNiz, bImaDDC, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed and returns the String reply of the DeleteZag call started by
        ''' BeginDeleteZag.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDeleteZag(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndDeleteZag
            Return MyBase.Channel.EndDeleteZag(result)
        End Function
        
    End Class
    
End Namespace
