' Forwards calls for reports, document updates and saving or merging records to a remote service
' over a WCF channel, offering up to three forms per operation: a blocking call, a Begin/End pair
' and an event-based Async method. The Async methods pack their arguments into an Object array and
' hand it to ClientBase.InvokeAsync. InvokeAsync calls a private OnBegin method, which unpacks the
' array by position and calls the public Begin method. When the reply arrives, OnEnd calls End and
' packs any out value and the return value into an array, and OnCompleted wraps that array into
' event args and raises the matching Completed event. The three delegates per operation are cached
' in fields on first use. The PopulateGridRNServisiZag members also wrap flat parameters into a
' request object and unwrap the response object.
Namespace CloudRMServisi
    
    Partial Public Class CloudRMServisiClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi)
        Implements LineWin.CloudRMServisi.ICloudRMServisi
        
        ''' <summary>
        ''' Begin half of the asynchronous pair, which only forwards to the channel. The returned
        ''' IAsyncResult must later be passed to EndReport_PrometArtikala on this client to collect
        ''' the data set. The ByRef sMessage is sent as input; any value the service returns for it
        ''' arrives through the End call, not through this argument.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_PrometArtikala(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal SamoKasa As Short, ByVal isSamoFisklani As Short, ByVal VrstaJM As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginReport_PrometArtikala
            Return MyBase.Channel.BeginReport_PrometArtikala(FirmaID, Skladiste, OdDat, DoDat, DnevnaObrada, SamoKasa, isSamoFisklani, VrstaJM, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginReport_PrometArtikala. Following the Begin/End pattern,
        ''' it waits for the reply if it has not yet arrived, and a fault from the service is thrown
        ''' here rather than from Begin. sMessage receives the out value carried in the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_PrometArtikala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndReport_PrometArtikala
            Return MyBase.Channel.EndReport_PrometArtikala(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Called by ClientBase.InvokeAsync with the array built in Report_PrometArtikalaAsync, so
        ''' each index must match that array's order: FirmaID at 0 through sMessage at 8. CType from
        ''' Object converts rather than only unboxing, so a reordering need not fail; swapping
        ''' indexes 5 and 6 would silently pass isSamoFisklani as SamoKasa.
        ''' </summary>
        Private Function OnBeginReport_PrometArtikala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim DnevnaObrada As Boolean = CType(inValues(4),Boolean)
            Dim SamoKasa As Short = CType(inValues(5),Short)
            Dim isSamoFisklani As Short = CType(inValues(6),Short)
            Dim VrstaJM As Short = CType(inValues(7),Short)
            Dim sMessage As String = CType(inValues(8),String)
            ' callback and asyncState come from InvokeAsync, not from the caller; they are how the
            ' base class learns the call has finished so it can run OnEndReport_PrometArtikala.
            Return Me.BeginReport_PrometArtikala(FirmaID, Skladiste, OdDat, DoDat, DnevnaObrada, SamoKasa, isSamoFisklani, VrstaJM, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the reply and returns it as an Object array in a fixed order: the out sMessage
        ''' at index 0 and the data set at index 1. This array reaches
        ''' Report_PrometArtikalaCompletedEventArgs as e.Results. If the End call throws,
        ''' InvokeAsync catches the exception and reports it through e.Error instead of results.
        ''' </summary>
        Private Function OnEndReport_PrometArtikala(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization gives the type's default, so sMessage starts as
            ' Nothing and holds a value only once the reply fills it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_PrometArtikala(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs as the completion callback that InvokeAsync posts through the synchronization
        ''' context captured when the Async method was called, so in a UI application handlers run
        ''' on the thread that started the call. The state argument is the base class's
        ''' InvokeAsyncCompletedEventArgs, carrying the result array, any error, the cancelled flag
        ''' and the caller's userState.
        ''' </summary>
        Private Sub OnReport_PrometArtikalaCompleted(ByVal state As Object)
            ' Report_PrometArtikalaCompletedEvent is the backing field Visual Basic creates for
            ' the event. Testing it skips the cast and the allocation of event args when nobody
            ' has subscribed, and in that case the finished reply is simply dropped.
            If (Not (Me.Report_PrometArtikalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_PrometArtikalaCompleted(Me, New Report_PrometArtikalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the same call with no userState, so handlers see Nothing in e.UserState and
        ''' cannot use it to tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub Report_PrometArtikalaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal SamoKasa As Short, ByVal isSamoFisklani As Short, ByVal VrstaJM As Short, ByVal sMessage As String)
            Me.Report_PrometArtikalaAsync(FirmaID, Skladiste, OdDat, DoDat, DnevnaObrada, SamoKasa, isSamoFisklani, VrstaJM, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based entry point that returns at once and reports through the
        ''' Report_PrometArtikalaCompleted event. Because sMessage is ByVal here, the caller's
        ''' variable is never updated. The service's returned message reaches handlers through the
        ''' result array built in OnEndReport_PrometArtikala.
        ''' </summary>
        Public Overloads Sub Report_PrometArtikalaAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal SamoKasa As Short, ByVal isSamoFisklani As Short, ByVal VrstaJM As Short, ByVal sMessage As String, ByVal userState As Object)
            ' Each of the three delegates is created on the first call and kept in a field, so
            ' later calls on this client reuse the same instances.
            If (Me.onBeginReport_PrometArtikalaDelegate Is Nothing) Then
                Me.onBeginReport_PrometArtikalaDelegate = AddressOf Me.OnBeginReport_PrometArtikala
            End If
            If (Me.onEndReport_PrometArtikalaDelegate Is Nothing) Then
                Me.onEndReport_PrometArtikalaDelegate = AddressOf Me.OnEndReport_PrometArtikala
            End If
            If (Me.onReport_PrometArtikalaCompletedDelegate Is Nothing) Then
                Me.onReport_PrometArtikalaCompletedDelegate = AddressOf Me.OnReport_PrometArtikalaCompleted
            End If
            ' The order of this array is the contract with OnBeginReport_PrometArtikala, which
            ' reads it back by index, so adding or moving a parameter means changing both places
            ' together.
            MyBase.InvokeAsync(Me.onBeginReport_PrometArtikalaDelegate, New Object() {FirmaID, Skladiste, OdDat, DoDat, DnevnaObrada, SamoKasa, isSamoFisklani, VrstaJM, sMessage}, Me.onEndReport_PrometArtikalaDelegate, Me.onReport_PrometArtikalaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits on the channel for the data set. Here Skladista is a single
        ''' String, unlike the Integer Skladiste of the article-turnover report.
        ''' </summary>
        Public Function Report_ProizvedeniArtikli(ByVal FirmaID As String, ByVal Skladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal VrstaJM As Short) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.Report_ProizvedeniArtikli
            Return MyBase.Channel.Report_ProizvedeniArtikli(FirmaID, Skladista, OdDat, DoDat, DnevnaObrada, VrstaJM)
        End Function
        
        ''' <summary>
        ''' Begin half of the produced-articles report; pass the returned IAsyncResult to
        ''' EndReport_ProizvedeniArtikli to get the data set.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_ProizvedeniArtikli(ByVal FirmaID As String, ByVal Skladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal VrstaJM As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginReport_ProizvedeniArtikli
            Return MyBase.Channel.BeginReport_ProizvedeniArtikli(FirmaID, Skladista, OdDat, DoDat, DnevnaObrada, VrstaJM, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_ProizvedeniArtikli(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndReport_ProizvedeniArtikli
            Return MyBase.Channel.EndReport_ProizvedeniArtikli(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six values placed by Report_ProizvedeniArtikliAsync, FirmaID at index 0
        ''' through VrstaJM at index 5. OdDat and DoDat share the Date type, so swapping them would
        ''' silently reverse the range.
        ''' </summary>
        Private Function OnBeginReport_ProizvedeniArtikli(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladista As String = CType(inValues(1),String)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim DnevnaObrada As Boolean = CType(inValues(4),Boolean)
            Dim VrstaJM As Short = CType(inValues(5),Short)
            Return Me.BeginReport_ProizvedeniArtikli(FirmaID, Skladista, OdDat, DoDat, DnevnaObrada, VrstaJM, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no out parameter, the result array holds only the data set, at index 0.
        ''' </summary>
        Private Function OnEndReport_ProizvedeniArtikli(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndReport_ProizvedeniArtikli(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Checks for subscribers, then wraps the base class's results, error, cancelled flag and
        ''' userState into Report_ProizvedeniArtikliCompletedEventArgs.
        ''' </summary>
        Private Sub OnReport_ProizvedeniArtikliCompleted(ByVal state As Object)
            If (Not (Me.Report_ProizvedeniArtikliCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_ProizvedeniArtikliCompleted(Me, New Report_ProizvedeniArtikliCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the report with no userState, the same as passing Nothing.
        ''' </summary>
        Public Overloads Sub Report_ProizvedeniArtikliAsync(ByVal FirmaID As String, ByVal Skladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal VrstaJM As Short)
            Me.Report_ProizvedeniArtikliAsync(FirmaID, Skladista, OdDat, DoDat, DnevnaObrada, VrstaJM, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on first use, then hands the six arguments to InvokeAsync.
        ''' Completion is signalled only through Report_ProizvedeniArtikliCompleted.
        ''' </summary>
        Public Overloads Sub Report_ProizvedeniArtikliAsync(ByVal FirmaID As String, ByVal Skladista As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal DnevnaObrada As Boolean, ByVal VrstaJM As Short, ByVal userState As Object)
            If (Me.onBeginReport_ProizvedeniArtikliDelegate Is Nothing) Then
                Me.onBeginReport_ProizvedeniArtikliDelegate = AddressOf Me.OnBeginReport_ProizvedeniArtikli
            End If
            If (Me.onEndReport_ProizvedeniArtikliDelegate Is Nothing) Then
                Me.onEndReport_ProizvedeniArtikliDelegate = AddressOf Me.OnEndReport_ProizvedeniArtikli
            End If
            If (Me.onReport_ProizvedeniArtikliCompletedDelegate Is Nothing) Then
                Me.onReport_ProizvedeniArtikliCompletedDelegate = AddressOf Me.OnReport_ProizvedeniArtikliCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginReport_ProizvedeniArtikliDelegate, New Object() {FirmaID, Skladista, OdDat, DoDat, DnevnaObrada, VrstaJM}, Me.onEndReport_ProizvedeniArtikliDelegate, Me.onReport_ProizvedeniArtikliCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' No value comes back, so the only sign of failure is an exception thrown by the channel
        ''' call.
        ''' </summary>
        Public Sub RobniDokumenti_UbacivanjeTKM(ByVal FirmaID As String, ByVal FazID As Integer, ByVal TKM As String) Implements LineWin.CloudRMServisi.ICloudRMServisi.RobniDokumenti_UbacivanjeTKM
            MyBase.Channel.RobniDokumenti_UbacivanjeTKM(FirmaID, FazID, TKM)
        End Sub
        
        ''' <summary>
        ''' Begin half of the TKM insertion. EndRobniDokumenti_UbacivanjeTKM must still be called
        ''' with the returned IAsyncResult, because that is where a fault surfaces.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRobniDokumenti_UbacivanjeTKM(ByVal FirmaID As String, ByVal FazID As Integer, ByVal TKM As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginRobniDokumenti_UbacivanjeTKM
            Return MyBase.Channel.BeginRobniDokumenti_UbacivanjeTKM(FirmaID, FazID, TKM, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndRobniDokumenti_UbacivanjeTKM(ByVal result As System.IAsyncResult) Implements LineWin.CloudRMServisi.ICloudRMServisi.EndRobniDokumenti_UbacivanjeTKM
            MyBase.Channel.EndRobniDokumenti_UbacivanjeTKM(result)
        End Sub
        
        ''' <summary>
        ''' Reads FirmaID, FazID and TKM from indexes 0, 1 and 2 of the array built in
        ''' RobniDokumenti_UbacivanjeTKMAsync.
        ''' </summary>
        Private Function OnBeginRobniDokumenti_UbacivanjeTKM(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim FazID As Integer = CType(inValues(1),Integer)
            Dim TKM As String = CType(inValues(2),String)
            Return Me.BeginRobniDokumenti_UbacivanjeTKM(FirmaID, FazID, TKM, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The operation returns no data, so once End completes there is nothing to pass on. If End
        ''' throws, InvokeAsync records the exception as the error.
        ''' </summary>
        Private Function OnEndRobniDokumenti_UbacivanjeTKM(ByVal result As System.IAsyncResult) As Object()
            Me.EndRobniDokumenti_UbacivanjeTKM(result)
            ' Returning Nothing matches the completed event, which uses plain
            ' AsyncCompletedEventArgs and has no result array to read.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Raises the event with the standard AsyncCompletedEventArgs. A fault from the End call is
        ''' reported in e.Error, not thrown, so handlers need to check it.
        ''' </summary>
        Private Sub OnRobniDokumenti_UbacivanjeTKMCompleted(ByVal state As Object)
            If (Not (Me.RobniDokumenti_UbacivanjeTKMCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent RobniDokumenti_UbacivanjeTKMCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the insertion with no userState.
        ''' </summary>
        Public Overloads Sub RobniDokumenti_UbacivanjeTKMAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal TKM As String)
            Me.RobniDokumenti_UbacivanjeTKMAsync(FirmaID, FazID, TKM, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use and queues the three values through InvokeAsync;
        ''' completion arrives through RobniDokumenti_UbacivanjeTKMCompleted.
        ''' </summary>
        Public Overloads Sub RobniDokumenti_UbacivanjeTKMAsync(ByVal FirmaID As String, ByVal FazID As Integer, ByVal TKM As String, ByVal userState As Object)
            If (Me.onBeginRobniDokumenti_UbacivanjeTKMDelegate Is Nothing) Then
                Me.onBeginRobniDokumenti_UbacivanjeTKMDelegate = AddressOf Me.OnBeginRobniDokumenti_UbacivanjeTKM
            End If
            If (Me.onEndRobniDokumenti_UbacivanjeTKMDelegate Is Nothing) Then
                Me.onEndRobniDokumenti_UbacivanjeTKMDelegate = AddressOf Me.OnEndRobniDokumenti_UbacivanjeTKM
            End If
            If (Me.onRobniDokumenti_UbacivanjeTKMCompletedDelegate Is Nothing) Then
                Me.onRobniDokumenti_UbacivanjeTKMCompletedDelegate = AddressOf Me.OnRobniDokumenti_UbacivanjeTKMCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginRobniDokumenti_UbacivanjeTKMDelegate, New Object() {FirmaID, FazID, TKM}, Me.onEndRobniDokumenti_UbacivanjeTKMDelegate, Me.onRobniDokumenti_UbacivanjeTKMCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking save that sends the header values together with the DataSet DS and returns the
        ''' service's Integer result. sMessage, being ByRef, is updated from the reply when the call
        ''' returns.
        ''' </summary>
        Public Function Zaduge_Snimi(ByVal FirmaID As String, ByVal Datum As Date, ByVal IznosOtkupa As Decimal, ByVal Sklad As Short, ByVal VD As Short, ByVal VS As Short, ByVal Partner As String, ByVal Napomena As String, ByVal isUlaz As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Integer Implements LineWin.CloudRMServisi.ICloudRMServisi.Zaduge_Snimi
            Return MyBase.Channel.Zaduge_Snimi(FirmaID, Datum, IznosOtkupa, Sklad, VD, VS, Partner, Napomena, isUlaz, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the save. The ByRef sMessage is sent, but the service's answer for it is
        ''' received only through EndZaduge_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZaduge_Snimi(ByVal FirmaID As String, ByVal Datum As Date, ByVal IznosOtkupa As Decimal, ByVal Sklad As Short, ByVal VD As Short, ByVal VS As Short, ByVal Partner As String, ByVal Napomena As String, ByVal isUlaz As Boolean, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginZaduge_Snimi
            Return MyBase.Channel.BeginZaduge_Snimi(FirmaID, Datum, IznosOtkupa, Sklad, VD, VS, Partner, Napomena, isUlaz, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the save, filling sMessage from the reply and returning the Integer result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZaduge_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Integer Implements LineWin.CloudRMServisi.ICloudRMServisi.EndZaduge_Snimi
            Return MyBase.Channel.EndZaduge_Snimi(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks eleven values by position: index 2 is the Decimal amount, 3 to 5 are Sklad, VD
        ''' and VS, 9 is the DataSet and 10 is the message. Sklad, VD and VS all have the Short
        ''' type, so moving one of them in either list would still convert cleanly and silently send
        ''' the wrong value.
        ''' </summary>
        Private Function OnBeginZaduge_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Datum As Date = CType(inValues(1),Date)
            Dim IznosOtkupa As Decimal = CType(inValues(2),Decimal)
            Dim Sklad As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim VS As Short = CType(inValues(5),Short)
            Dim Partner As String = CType(inValues(6),String)
            Dim Napomena As String = CType(inValues(7),String)
            Dim isUlaz As Boolean = CType(inValues(8),Boolean)
            ' CType to DataSet is a reference cast, so the DataSet object given to
            ' Zaduge_SnimiAsync is passed on as is, with no copy made here.
            Dim DS As System.Data.DataSet = CType(inValues(9),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(10),String)
            Return Me.BeginZaduge_Snimi(FirmaID, Datum, IznosOtkupa, Sklad, VD, VS, Partner, Napomena, isUlaz, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Result array order is sMessage at index 0 and the Integer at index 1, the same layout as
        ''' the article-turnover report. The array is handed unchanged to
        ''' Zaduge_SnimiCompletedEventArgs as its results.
        ''' </summary>
        Private Function OnEndZaduge_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As Integer = Me.EndZaduge_Snimi(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the base class's completed state into Zaduge_SnimiCompletedEventArgs; nothing is
        ''' raised when no handler is attached.
        ''' </summary>
        Private Sub OnZaduge_SnimiCompleted(ByVal state As Object)
            If (Not (Me.Zaduge_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Zaduge_SnimiCompleted(Me, New Zaduge_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the save with no userState. sMessage, being ByVal here, only travels to the
        ''' service and is not updated for the caller.
        ''' </summary>
        Public Overloads Sub Zaduge_SnimiAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal IznosOtkupa As Decimal, ByVal Sklad As Short, ByVal VD As Short, ByVal VS As Short, ByVal Partner As String, ByVal Napomena As String, ByVal isUlaz As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.Zaduge_SnimiAsync(FirmaID, Datum, IznosOtkupa, Sklad, VD, VS, Partner, Napomena, isUlaz, DS, sMessage, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates, then queues the eleven values. OnBeginZaduge_Snimi reads this
        ''' array back by position, so its order must not change on one side only.
        ''' </summary>
        Public Overloads Sub Zaduge_SnimiAsync(ByVal FirmaID As String, ByVal Datum As Date, ByVal IznosOtkupa As Decimal, ByVal Sklad As Short, ByVal VD As Short, ByVal VS As Short, ByVal Partner As String, ByVal Napomena As String, ByVal isUlaz As Boolean, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginZaduge_SnimiDelegate Is Nothing) Then
                Me.onBeginZaduge_SnimiDelegate = AddressOf Me.OnBeginZaduge_Snimi
            End If
            If (Me.onEndZaduge_SnimiDelegate Is Nothing) Then
                Me.onEndZaduge_SnimiDelegate = AddressOf Me.OnEndZaduge_Snimi
            End If
            If (Me.onZaduge_SnimiCompletedDelegate Is Nothing) Then
                Me.onZaduge_SnimiCompletedDelegate = AddressOf Me.OnZaduge_SnimiCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginZaduge_SnimiDelegate, New Object() {FirmaID, Datum, IznosOtkupa, Sklad, VD, VS, Partner, Napomena, isUlaz, DS, sMessage}, Me.onEndZaduge_SnimiDelegate, Me.onZaduge_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's String reply for the given FirmaID, Sklad, VD
        ''' and isUlaz.
        ''' </summary>
        Public Function Zaduge_SpojiDokumente(ByVal FirmaID As String, ByVal Sklad As Short, ByVal VD As Short, ByVal isUlaz As Boolean) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.Zaduge_SpojiDokumente
            Return MyBase.Channel.Zaduge_SpojiDokumente(FirmaID, Sklad, VD, isUlaz)
        End Function
        
        ''' <summary>
        ''' Begin half; pass the returned IAsyncResult to EndZaduge_SpojiDokumente to get the String
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginZaduge_SpojiDokumente(ByVal FirmaID As String, ByVal Sklad As Short, ByVal VD As Short, ByVal isUlaz As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginZaduge_SpojiDokumente
            Return MyBase.Channel.BeginZaduge_SpojiDokumente(FirmaID, Sklad, VD, isUlaz, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndZaduge_SpojiDokumente(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi.ICloudRMServisi.EndZaduge_SpojiDokumente
            Return MyBase.Channel.EndZaduge_SpojiDokumente(result)
        End Function
        
        ''' <summary>
        ''' Reads FirmaID at 0, Sklad at 1, VD at 2 and isUlaz at 3. Sklad and VD have the same
        ''' Short type, so swapping them in either place would raise no error.
        ''' </summary>
        Private Function OnBeginZaduge_SpojiDokumente(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Sklad As Short = CType(inValues(1),Short)
            Dim VD As Short = CType(inValues(2),Short)
            Dim isUlaz As Boolean = CType(inValues(3),Boolean)
            Return Me.BeginZaduge_SpojiDokumente(FirmaID, Sklad, VD, isUlaz, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element result array holding the String reply at index 0.
        ''' </summary>
        Private Function OnEndZaduge_SpojiDokumente(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndZaduge_SpojiDokumente(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Casts the base state and raises Zaduge_SpojiDokumenteCompleted with its results, error,
        ''' cancelled flag and userState.
        ''' </summary>
        Private Sub OnZaduge_SpojiDokumenteCompleted(ByVal state As Object)
            If (Not (Me.Zaduge_SpojiDokumenteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Zaduge_SpojiDokumenteCompleted(Me, New Zaduge_SpojiDokumenteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the merge with no userState.
        ''' </summary>
        Public Overloads Sub Zaduge_SpojiDokumenteAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal VD As Short, ByVal isUlaz As Boolean)
            Me.Zaduge_SpojiDokumenteAsync(FirmaID, Sklad, VD, isUlaz, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then queues the four values through InvokeAsync.
        ''' </summary>
        Public Overloads Sub Zaduge_SpojiDokumenteAsync(ByVal FirmaID As String, ByVal Sklad As Short, ByVal VD As Short, ByVal isUlaz As Boolean, ByVal userState As Object)
            If (Me.onBeginZaduge_SpojiDokumenteDelegate Is Nothing) Then
                Me.onBeginZaduge_SpojiDokumenteDelegate = AddressOf Me.OnBeginZaduge_SpojiDokumente
            End If
            If (Me.onEndZaduge_SpojiDokumenteDelegate Is Nothing) Then
                Me.onEndZaduge_SpojiDokumenteDelegate = AddressOf Me.OnEndZaduge_SpojiDokumente
            End If
            If (Me.onZaduge_SpojiDokumenteCompletedDelegate Is Nothing) Then
                Me.onZaduge_SpojiDokumenteCompletedDelegate = AddressOf Me.OnZaduge_SpojiDokumenteCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginZaduge_SpojiDokumenteDelegate, New Object() {FirmaID, Sklad, VD, isUlaz}, Me.onEndZaduge_SpojiDokumenteDelegate, Me.onZaduge_SpojiDokumenteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking report call returning a DataSet. nizSkladista goes as a single String and
        ''' Nula_BezDnevne as a Short, both forwarded unchanged.
        ''' </summary>
        Public Function Fakture_PrometPoNacinuPlacanja(ByVal FirmaID As String, ByVal odDatum As Date, ByVal doDatum As Date, ByVal nizSkladista As String, ByVal Grupa As Short, ByVal Nula_BezDnevne As Short) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.Fakture_PrometPoNacinuPlacanja
            Return MyBase.Channel.Fakture_PrometPoNacinuPlacanja(FirmaID, odDatum, doDatum, nizSkladista, Grupa, Nula_BezDnevne)
        End Function
        
        ''' <summary>
        ''' Begin half; pair it with EndFakture_PrometPoNacinuPlacanja using the returned
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginFakture_PrometPoNacinuPlacanja(ByVal FirmaID As String, ByVal odDatum As Date, ByVal doDatum As Date, ByVal nizSkladista As String, ByVal Grupa As Short, ByVal Nula_BezDnevne As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginFakture_PrometPoNacinuPlacanja
            Return MyBase.Channel.BeginFakture_PrometPoNacinuPlacanja(FirmaID, odDatum, doDatum, nizSkladista, Grupa, Nula_BezDnevne, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndFakture_PrometPoNacinuPlacanja(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi.ICloudRMServisi.EndFakture_PrometPoNacinuPlacanja
            Return MyBase.Channel.EndFakture_PrometPoNacinuPlacanja(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 5 follow the array built in Fakture_PrometPoNacinuPlacanjaAsync. odDatum
        ''' and doDatum share the Date type, so a swap would silently reverse the date range.
        ''' </summary>
        Private Function OnBeginFakture_PrometPoNacinuPlacanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim odDatum As Date = CType(inValues(1),Date)
            Dim doDatum As Date = CType(inValues(2),Date)
            Dim nizSkladista As String = CType(inValues(3),String)
            Dim Grupa As Short = CType(inValues(4),Short)
            Dim Nula_BezDnevne As Short = CType(inValues(5),Short)
            Return Me.BeginFakture_PrometPoNacinuPlacanja(FirmaID, odDatum, doDatum, nizSkladista, Grupa, Nula_BezDnevne, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Single-element result array holding the data set at index 0.
        ''' </summary>
        Private Function OnEndFakture_PrometPoNacinuPlacanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndFakture_PrometPoNacinuPlacanja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises Fakture_PrometPoNacinuPlacanjaCompleted with the base class's results, error,
        ''' cancelled flag and userState, but only when a handler is attached.
        ''' </summary>
        Private Sub OnFakture_PrometPoNacinuPlacanjaCompleted(ByVal state As Object)
            If (Not (Me.Fakture_PrometPoNacinuPlacanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi.ICloudRMServisi).InvokeAsyncCompletedEventArgs)
                RaiseEvent Fakture_PrometPoNacinuPlacanjaCompleted(Me, New Fakture_PrometPoNacinuPlacanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the report with no userState.
        ''' </summary>
        Public Overloads Sub Fakture_PrometPoNacinuPlacanjaAsync(ByVal FirmaID As String, ByVal odDatum As Date, ByVal doDatum As Date, ByVal nizSkladista As String, ByVal Grupa As Short, ByVal Nula_BezDnevne As Short)
            Me.Fakture_PrometPoNacinuPlacanjaAsync(FirmaID, odDatum, doDatum, nizSkladista, Grupa, Nula_BezDnevne, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the delegates on first use, then queues the six values, whose order
        ''' OnBeginFakture_PrometPoNacinuPlacanja reads back by index.
        ''' </summary>
        Public Overloads Sub Fakture_PrometPoNacinuPlacanjaAsync(ByVal FirmaID As String, ByVal odDatum As Date, ByVal doDatum As Date, ByVal nizSkladista As String, ByVal Grupa As Short, ByVal Nula_BezDnevne As Short, ByVal userState As Object)
            If (Me.onBeginFakture_PrometPoNacinuPlacanjaDelegate Is Nothing) Then
                Me.onBeginFakture_PrometPoNacinuPlacanjaDelegate = AddressOf Me.OnBeginFakture_PrometPoNacinuPlacanja
            End If
            If (Me.onEndFakture_PrometPoNacinuPlacanjaDelegate Is Nothing) Then
                Me.onEndFakture_PrometPoNacinuPlacanjaDelegate = AddressOf Me.OnEndFakture_PrometPoNacinuPlacanja
            End If
            If (Me.onFakture_PrometPoNacinuPlacanjaCompletedDelegate Is Nothing) Then
                Me.onFakture_PrometPoNacinuPlacanjaCompletedDelegate = AddressOf Me.OnFakture_PrometPoNacinuPlacanjaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginFakture_PrometPoNacinuPlacanjaDelegate, New Object() {FirmaID, odDatum, doDatum, nizSkladista, Grupa, Nula_BezDnevne}, Me.onEndFakture_PrometPoNacinuPlacanjaDelegate, Me.onFakture_PrometPoNacinuPlacanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Interface member that takes a request object and returns a response object instead of
        ''' flat parameters; the prepared RobnoPopulateRequest is forwarded as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridRNServisiZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.PopulateGridRNServisiZag
            Return MyBase.Channel.PopulateGridRNServisiZag(request)
        End Function
        
        ''' <summary>
        ''' Flat-parameter form that copies the seven values into a new RobnoPopulateRequest and
        ''' makes the call. It then splits the ServisiResponseDT reply into the returned DataTable
        ''' XDT and the out sOdgovor.
        ''' </summary>
        Public Function PopulateGridRNServisiZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, <System.Runtime.InteropServices.OutAttribute()> ByRef sOdgovor As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            ' The cast to the interface calls the request-object member implemented above, which
            ' forwards to the channel.
            Dim retVal As LineWin.CloudRMServisi.ServisiResponseDT = CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).PopulateGridRNServisiZag(inValue)
            ' sOdgovor is assigned only after the call returns; if the call throws, this method
            ' leaves it unassigned.
            sOdgovor = retVal.sOdgovor
            Return retVal.XDT
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNServisiZag(ByVal request As LineWin.CloudRMServisi.RobnoPopulateRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi.ICloudRMServisi.BeginPopulateGridRNServisiZag
            Return MyBase.Channel.BeginPopulateGridRNServisiZag(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Flat-parameter Begin that builds the same RobnoPopulateRequest as the blocking form and
        ''' starts the call. EndPopulateGridRNServisiZag returns the whole ServisiResponseDT, so the
        ''' caller reads XDT and sOdgovor from it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridRNServisiZag(ByVal FirmaID As String, ByVal Godina As Short, ByVal Konto As String, ByVal Mjesec As Short, ByVal VD As Short, ByVal Vrsta As Short, ByVal Juzer As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim inValue As LineWin.CloudRMServisi.RobnoPopulateRequest = New LineWin.CloudRMServisi.RobnoPopulateRequest()
            inValue.FirmaID = FirmaID
            inValue.Godina = Godina
            inValue.Konto = Konto
            inValue.Mjesec = Mjesec
            inValue.VD = VD
            inValue.Vrsta = Vrsta
            inValue.Juzer = Juzer
            Return CType(Me,LineWin.CloudRMServisi.ICloudRMServisi).BeginPopulateGridRNServisiZag(inValue, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends a call started by either Begin overload, because both get their IAsyncResult from
        ''' the channel's Begin for the same request type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridRNServisiZag(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi.ServisiResponseDT Implements LineWin.CloudRMServisi.ICloudRMServisi.EndPopulateGridRNServisiZag
            Return MyBase.Channel.EndPopulateGridRNServisiZag(result)
        End Function
        
    End Class
    
End Namespace
