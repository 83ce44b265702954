' Forwards each operation of the ICloudRM service contract to the WCF channel held by ClientBase,
' in three calling styles. The first style is a blocking call. The second is a Begin/End pair. The
' third is an event-based XxxAsync method that hands three cached delegates to
' ClientBase.InvokeAsync. In that third path, the Async method packs its arguments into an Object
' array. The OnBegin delegate unpacks the array by index and calls the Begin method, and the OnEnd
' delegate packs the out message and return value into a results array. The Completed delegate
' then wraps that array in event args and raises the matching event. The indices used when packing
' and unpacking must agree, because nothing but position links the two sides.
Option Strict On
Option Explicit On

Imports System.Data

Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Event-based start of the Report_Nalozi operation. It makes sure the begin, end and
        ''' completion delegates exist, then lets InvokeAsync run them in that order.
        ''' </summary>
        Public Overloads Sub Report_NaloziAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal NizNaloga As String, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegate fields are shared by every Report_NaloziAsync call on this client
            ' instance. Each one is assigned only while it is still Nothing, so the AddressOf
            ' delegates are built once and reused.
            If (Me.onBeginReport_NaloziDelegate Is Nothing) Then
                Me.onBeginReport_NaloziDelegate = AddressOf Me.OnBeginReport_Nalozi
            End If
            If (Me.onEndReport_NaloziDelegate Is Nothing) Then
                Me.onEndReport_NaloziDelegate = AddressOf Me.OnEndReport_Nalozi
            End If
            If (Me.onReport_NaloziCompletedDelegate Is Nothing) Then
                Me.onReport_NaloziCompletedDelegate = AddressOf Me.OnReport_NaloziCompleted
            End If
            ' The packing order FirmaID, Jezik, NizNaloga, sMessage (indices 0 to 3) is the order
            ' OnBeginReport_Nalozi reads back, so adding or reordering a parameter here means
            ' changing both. userState comes back unchanged in the completion event args.
            MyBase.InvokeAsync(Me.onBeginReport_NaloziDelegate, New Object() {FirmaID, Jezik, NizNaloga, sMessage}, Me.onEndReport_NaloziDelegate, Me.onReport_NaloziCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call through ClientBase.Channel. Because sMessage is ByRef, the message the
        ''' channel writes back replaces the caller's variable, while the DataSet is the return
        ''' value.
        ''' </summary>
        Public Function Report_MinMax(ByVal FirmaID As String, ByVal Jezik As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal WithDnevna As Boolean, ByVal Datum As Date, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_MinMax
            Return MyBase.Channel.Report_MinMax(FirmaID, Jezik, Skladiste, VS, WithDnevna, Datum, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous pair, hidden from default IntelliSense by the Advanced
        ''' browsable state. The callback and asyncState pass straight to the channel, and the
        ''' returned IAsyncResult must later go to EndReport_MinMax to get the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginReport_MinMax(ByVal FirmaID As String, ByVal Jezik As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal WithDnevna As Boolean, ByVal Datum As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_MinMax
            Return MyBase.Channel.BeginReport_MinMax(FirmaID, Jezik, Skladiste, VS, WithDnevna, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half: it waits for the operation if it has not finished yet, surfaces any exception
        ''' from the call, fills sMessage through ByRef and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndReport_MinMax(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_MinMax
            Return MyBase.Channel.EndReport_MinMax(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Runs as the begin delegate inside InvokeAsync. inValues is exactly the seven-element
        ''' array built by Report_MinMaxAsync. A shorter array fails with an index error, and a
        ''' value of the wrong type fails in CType, both before any request leaves the client.
        ''' </summary>
        Private Function OnBeginReport_MinMax(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            ' For example, a Skladiste of 3 that was boxed as a Short at index 2 is unboxed back
            ' to the Short 3 here. VS at index 3 is handled the same way.
            Dim Skladiste As Short = CType(inValues(2),Short)
            Dim VS As Short = CType(inValues(3),Short)
            Dim WithDnevna As Boolean = CType(inValues(4),Boolean)
            Dim Datum As Date = CType(inValues(5),Date)
            ' sMessage is copied into a local before being passed ByRef, so anything Begin writes
            ' to it stays in this local. The service's reply message is read only in
            ' OnEndReport_MinMax.
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginReport_MinMax(FirmaID, Jezik, Skladiste, VS, WithDnevna, Datum, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs as the end delegate. Its Object array becomes e.Results of the
        ''' InvokeAsyncCompletedEventArgs handed to OnReport_MinMaxCompleted.
        ''' </summary>
        Private Function OnEndReport_MinMax(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet
            ' Starts from the default String (Nothing) so the ByRef argument is initialised.
            ' EndReport_MinMax then overwrites it with the message returned by the service.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            retVal = Me.EndReport_MinMax(sMessage, result)
            ' The message sits at index 0 and the DataSet at index 1.
            ' Report_MinMaxCompletedEventArgs receives this array as is, so it must read the same
            ' positions.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate. ClientBase passes in the InvokeAsyncCompletedEventArgs it built
        ''' from the end delegate's results or from the exception caught during the call.
        ''' </summary>
        Private Sub OnReport_MinMaxCompleted(ByVal state As Object)
            ' Report_MinMaxCompletedEvent is the backing field Visual Basic creates for the
            ' Report_MinMaxCompleted event. With no subscribers, the results and any error are
            ' dropped without being raised anywhere.
            If (Not (Me.Report_MinMaxCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' event args, so a handler should check Error before reading the DataSet.
                RaiseEvent Report_MinMaxCompleted(Me, New Report_MinMaxCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short overload that passes Nothing as userState. Handlers then cannot tell concurrent
        ''' calls apart by their state.
        ''' </summary>
        Public Overloads Sub Report_MinMaxAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal WithDnevna As Boolean, ByVal Datum As Date, ByVal sMessage As String)
            Me.Report_MinMaxAsync(FirmaID, Jezik, Skladiste, VS, WithDnevna, Datum, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage here is ByVal and only travels to the service as input. The reply message
        ''' reaches the caller through the completed event args, not through this variable.
        ''' </summary>
        Public Overloads Sub Report_MinMaxAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Skladiste As Short, ByVal VS As Short, ByVal WithDnevna As Boolean, ByVal Datum As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_MinMaxDelegate Is Nothing) Then
                Me.onBeginReport_MinMaxDelegate = AddressOf Me.OnBeginReport_MinMax
            End If
            If (Me.onEndReport_MinMaxDelegate Is Nothing) Then
                Me.onEndReport_MinMaxDelegate = AddressOf Me.OnEndReport_MinMax
            End If
            If (Me.onReport_MinMaxCompletedDelegate Is Nothing) Then
                Me.onReport_MinMaxCompletedDelegate = AddressOf Me.OnReport_MinMaxCompleted
            End If
            ' The array holds FirmaID, Jezik, Skladiste, VS, WithDnevna, Datum, sMessage at
            ' indices 0 to 6. The two Short values and the Boolean are boxed here and unboxed in
            ' OnBeginReport_MinMax.
            MyBase.InvokeAsync(Me.onBeginReport_MinMaxDelegate, New Object() {FirmaID, Jezik, Skladiste, VS, WithDnevna, Datum, sMessage}, Me.onEndReport_MinMaxDelegate, Me.onReport_MinMaxCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call, like Report_MinMax but with its own parameter order. Sklad comes before
        ''' the date NaDan, and VrstaJM is a Short placed after WithDnevna.
        ''' </summary>
        Public Function Report_StanjeMaterijala(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal NaDan As Date, ByVal WithDnevna As Boolean, ByVal VrstaJM As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.Report_StanjeMaterijala
            Return MyBase.Channel.Report_StanjeMaterijala(FirmaID, Jezik, Sklad, NaDan, WithDnevna, VrstaJM, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for Report_StanjeMaterijala. The IAsyncResult it returns must go to
        ''' EndReport_StanjeMaterijala, which delivers both the DataSet and sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginReport_StanjeMaterijala(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal NaDan As Date, ByVal WithDnevna As Boolean, ByVal VrstaJM As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginReport_StanjeMaterijala
            Return MyBase.Channel.BeginReport_StanjeMaterijala(FirmaID, Jezik, Sklad, NaDan, WithDnevna, VrstaJM, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half: it waits if needed, surfaces the call's exception, and returns the DataSet
        ''' while writing the message into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndReport_StanjeMaterijala(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndReport_StanjeMaterijala
            Return MyBase.Channel.EndReport_StanjeMaterijala(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array from Report_StanjeMaterijalaAsync by position: Sklad at 2, NaDan at 3,
        ''' WithDnevna at 4, VrstaJM at 5, sMessage at 6. These positions differ from Report_MinMax
        ''' even though the arguments look alike.
        ''' </summary>
        Private Function OnBeginReport_StanjeMaterijala(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim Sklad As Short = CType(inValues(2),Short)
            ' Datum values are boxed as Date, so CType unboxes directly. A string placed at index
            ' 3 would instead go through string-to-date conversion or fail.
            Dim NaDan As Date = CType(inValues(3),Date)
            Dim WithDnevna As Boolean = CType(inValues(4),Boolean)
            Dim VrstaJM As Short = CType(inValues(5),Short)
            Dim sMessage As String = CType(inValues(6),String)
            Return Me.BeginReport_StanjeMaterijala(FirmaID, Jezik, Sklad, NaDan, WithDnevna, VrstaJM, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the end result for the completed event, in the same layout as the other DataSet
        ''' reports.
        ''' </summary>
        Private Function OnEndReport_StanjeMaterijala(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet
            ' The default String gives the ByRef slot a starting value that
            ' EndReport_StanjeMaterijala replaces.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            retVal = Me.EndReport_StanjeMaterijala(sMessage, result)
            ' The message goes at index 0 and the DataSet at index 1, matching what
            ' Report_StanjeMaterijalaCompletedEventArgs receives as e.Results.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises Report_StanjeMaterijalaCompleted only when the event's backing field shows at
        ''' least one subscriber.
        ''' </summary>
        Private Sub OnReport_StanjeMaterijalaCompleted(ByVal state As Object)
            If (Not (Me.Report_StanjeMaterijalaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_StanjeMaterijalaCompleted(Me, New Report_StanjeMaterijalaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState, which forwards Nothing.
        ''' </summary>
        Public Overloads Sub Report_StanjeMaterijalaAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal NaDan As Date, ByVal WithDnevna As Boolean, ByVal VrstaJM As Short, ByVal sMessage As String)
            Me.Report_StanjeMaterijalaAsync(FirmaID, Jezik, Sklad, NaDan, WithDnevna, VrstaJM, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches this operation's three delegates on first use and starts the call through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub Report_StanjeMaterijalaAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Sklad As Short, ByVal NaDan As Date, ByVal WithDnevna As Boolean, ByVal VrstaJM As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_StanjeMaterijalaDelegate Is Nothing) Then
                Me.onBeginReport_StanjeMaterijalaDelegate = AddressOf Me.OnBeginReport_StanjeMaterijala
            End If
            If (Me.onEndReport_StanjeMaterijalaDelegate Is Nothing) Then
                Me.onEndReport_StanjeMaterijalaDelegate = AddressOf Me.OnEndReport_StanjeMaterijala
            End If
            If (Me.onReport_StanjeMaterijalaCompletedDelegate Is Nothing) Then
                Me.onReport_StanjeMaterijalaCompletedDelegate = AddressOf Me.OnReport_StanjeMaterijalaCompleted
            End If
            ' Packs the seven arguments in the exact order OnBeginReport_StanjeMaterijala reads
            ' them back.
            MyBase.InvokeAsync(Me.onBeginReport_StanjeMaterijalaDelegate, New Object() {FirmaID, Jezik, Sklad, NaDan, WithDnevna, VrstaJM, sMessage}, Me.onEndReport_StanjeMaterijalaDelegate, Me.onReport_StanjeMaterijalaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a String and has no sMessage parameter, so no message comes
        ''' back alongside the result.
        ''' </summary>
        Public Function DajMiNoviBrojDokumentaNarudzbaDob(ByVal Firma As String, ByVal godinaDokumenta As Short, ByVal VD As Short) As String Implements LineWin.CloudRM.ICloudRM.DajMiNoviBrojDokumentaNarudzbaDob
            Return MyBase.Channel.DajMiNoviBrojDokumentaNarudzbaDob(Firma, godinaDokumenta, VD)
        End Function
        
        ''' <summary>
        ''' Begin half; only the three inputs plus callback and state reach the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginDajMiNoviBrojDokumentaNarudzbaDob(ByVal Firma As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDajMiNoviBrojDokumentaNarudzbaDob
            Return MyBase.Channel.BeginDajMiNoviBrojDokumentaNarudzbaDob(Firma, godinaDokumenta, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; the only output is the returned String.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndDajMiNoviBrojDokumentaNarudzbaDob(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndDajMiNoviBrojDokumentaNarudzbaDob
            Return MyBase.Channel.EndDajMiNoviBrojDokumentaNarudzbaDob(result)
        End Function
        
        ''' <summary>
        ''' Reads Firma at index 0, godinaDokumenta at 1 and VD at 2, the order
        ''' DajMiNoviBrojDokumentaNarudzbaDobAsync packs them. Both Shorts are unboxed here.
        ''' </summary>
        Private Function OnBeginDajMiNoviBrojDokumentaNarudzbaDob(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim godinaDokumenta As Short = CType(inValues(1),Short)
            Dim VD As Short = CType(inValues(2),Short)
            Return Me.BeginDajMiNoviBrojDokumentaNarudzbaDob(Firma, godinaDokumenta, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no out message, the results array has a single element.
        ''' </summary>
        Private Function OnEndDajMiNoviBrojDokumentaNarudzbaDob(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String
            retVal = Me.EndDajMiNoviBrojDokumentaNarudzbaDob(result)
            ' The returned String sits at index 0. In the operations that also return sMessage,
            ' the return value sits at index 1, so the event args classes differ in which index
            ' they read.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion delegate that wraps ClientBase's args in
        ''' DajMiNoviBrojDokumentaNarudzbaDobCompletedEventArgs for any subscribers.
        ''' </summary>
        Private Sub OnDajMiNoviBrojDokumentaNarudzbaDobCompleted(ByVal state As Object)
            If (Not (Me.DajMiNoviBrojDokumentaNarudzbaDobCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DajMiNoviBrojDokumentaNarudzbaDobCompleted(Me, New DajMiNoviBrojDokumentaNarudzbaDobCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojDokumentaNarudzbaDobAsync(ByVal Firma As String, ByVal godinaDokumenta As Short, ByVal VD As Short)
            Me.DajMiNoviBrojDokumentaNarudzbaDobAsync(Firma, godinaDokumenta, VD, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same lazy delegate caching as the other Async methods, then starts the call.
        ''' </summary>
        Public Overloads Sub DajMiNoviBrojDokumentaNarudzbaDobAsync(ByVal Firma As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal userState As Object)
            If (Me.onBeginDajMiNoviBrojDokumentaNarudzbaDobDelegate Is Nothing) Then
                Me.onBeginDajMiNoviBrojDokumentaNarudzbaDobDelegate = AddressOf Me.OnBeginDajMiNoviBrojDokumentaNarudzbaDob
            End If
            If (Me.onEndDajMiNoviBrojDokumentaNarudzbaDobDelegate Is Nothing) Then
                Me.onEndDajMiNoviBrojDokumentaNarudzbaDobDelegate = AddressOf Me.OnEndDajMiNoviBrojDokumentaNarudzbaDob
            End If
            If (Me.onDajMiNoviBrojDokumentaNarudzbaDobCompletedDelegate Is Nothing) Then
                Me.onDajMiNoviBrojDokumentaNarudzbaDobCompletedDelegate = AddressOf Me.OnDajMiNoviBrojDokumentaNarudzbaDobCompleted
            End If
            ' A three-element array is passed: the Shorts godinaDokumenta and VD are boxed at
            ' indices 1 and 2.
            MyBase.InvokeAsync(Me.onBeginDajMiNoviBrojDokumentaNarudzbaDobDelegate, New Object() {Firma, godinaDokumenta, VD}, Me.onEndDajMiNoviBrojDokumentaNarudzbaDobDelegate, Me.onDajMiNoviBrojDokumentaNarudzbaDobCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a Short from the service as is. No message parameter is
        ''' involved.
        ''' </summary>
        Public Function DaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short) As Short Implements LineWin.CloudRM.ICloudRM.DaLiNaruzbaDobSaOvimBrojemVecPostoji
            Return MyBase.Channel.DaLiNaruzbaDobSaOvimBrojemVecPostoji(FirmaID, idZagalavljaZbogModify, BrojDokumenta, Godina)
        End Function
        
        ''' <summary>
        ''' Begin half; idZagalavljaZbogModify travels as an Integer alongside the String
        ''' BrojDokumenta and the Short Godina.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginDaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDaLiNaruzbaDobSaOvimBrojemVecPostoji
            Return MyBase.Channel.BeginDaLiNaruzbaDobSaOvimBrojemVecPostoji(FirmaID, idZagalavljaZbogModify, BrojDokumenta, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, which returns the Short result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndDaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudRM.ICloudRM.EndDaLiNaruzbaDobSaOvimBrojemVecPostoji
            Return MyBase.Channel.EndDaLiNaruzbaDobSaOvimBrojemVecPostoji(result)
        End Function
        
        ''' <summary>
        ''' Unpacks by index: FirmaID 0, idZagalavljaZbogModify 1 as Integer, BrojDokumenta 2,
        ''' Godina 3 as Short. An Integer boxed at index 3 instead of a Short would be narrowed by
        ''' CType rather than rejected, and would fail only if it is out of Short range.
        ''' </summary>
        Private Function OnBeginDaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim idZagalavljaZbogModify As Integer = CType(inValues(1),Integer)
            Dim BrojDokumenta As String = CType(inValues(2),String)
            Dim Godina As Short = CType(inValues(3),Short)
            Return Me.BeginDaLiNaruzbaDobSaOvimBrojemVecPostoji(FirmaID, idZagalavljaZbogModify, BrojDokumenta, Godina, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Short return value is boxed into a one-element results array.
        ''' </summary>
        Private Function OnEndDaLiNaruzbaDobSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Short
            retVal = Me.EndDaLiNaruzbaDobSaOvimBrojemVecPostoji(result)
            ' Index 0 holds the boxed Short, which
            ' DaLiNaruzbaDobSaOvimBrojemVecPostojiCompletedEventArgs receives in e.Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the completed event only when a handler is attached; otherwise the result is
        ''' discarded.
        ''' </summary>
        Private Sub OnDaLiNaruzbaDobSaOvimBrojemVecPostojiCompleted(ByVal state As Object)
            If (Not (Me.DaLiNaruzbaDobSaOvimBrojemVecPostojiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DaLiNaruzbaDobSaOvimBrojemVecPostojiCompleted(Me, New DaLiNaruzbaDobSaOvimBrojemVecPostojiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub DaLiNaruzbaDobSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short)
            Me.DaLiNaruzbaDobSaOvimBrojemVecPostojiAsync(FirmaID, idZagalavljaZbogModify, BrojDokumenta, Godina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the begin, end and completed delegates for this operation once per client and
        ''' starts the call.
        ''' </summary>
        Public Overloads Sub DaLiNaruzbaDobSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal userState As Object)
            If (Me.onBeginDaLiNaruzbaDobSaOvimBrojemVecPostojiDelegate Is Nothing) Then
                Me.onBeginDaLiNaruzbaDobSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnBeginDaLiNaruzbaDobSaOvimBrojemVecPostoji
            End If
            If (Me.onEndDaLiNaruzbaDobSaOvimBrojemVecPostojiDelegate Is Nothing) Then
                Me.onEndDaLiNaruzbaDobSaOvimBrojemVecPostojiDelegate = AddressOf Me.OnEndDaLiNaruzbaDobSaOvimBrojemVecPostoji
            End If
            If (Me.onDaLiNaruzbaDobSaOvimBrojemVecPostojiCompletedDelegate Is Nothing) Then
                Me.onDaLiNaruzbaDobSaOvimBrojemVecPostojiCompletedDelegate = AddressOf Me.OnDaLiNaruzbaDobSaOvimBrojemVecPostojiCompleted
            End If
            ' The packing order here must stay aligned with the indices read in
            ' OnBeginDaLiNaruzbaDobSaOvimBrojemVecPostoji.
            MyBase.InvokeAsync(Me.onBeginDaLiNaruzbaDobSaOvimBrojemVecPostojiDelegate, New Object() {FirmaID, idZagalavljaZbogModify, BrojDokumenta, Godina}, Me.onEndDaLiNaruzbaDobSaOvimBrojemVecPostojiDelegate, Me.onDaLiNaruzbaDobSaOvimBrojemVecPostojiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the Integer ZagID and the String xSortirano unchanged. It
        ''' returns a DataSet, and the reply message comes back through the ByRef sMessage.
        ''' </summary>
        Public Function PrintNarudzbaDOB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal xSortirano As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintNarudzbaDOB
            Return MyBase.Channel.PrintNarudzbaDOB(FirmaID, ZagID, xSortirano, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for PrintNarudzbaDOB; the matching End call supplies both the DataSet and the
        ''' message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginPrintNarudzbaDOB(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal xSortirano As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintNarudzbaDOB
            Return MyBase.Channel.BeginPrintNarudzbaDOB(FirmaID, ZagID, xSortirano, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half: the DataSet is the return value and the message arrives through ByRef.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndPrintNarudzbaDOB(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintNarudzbaDOB
            Return MyBase.Channel.EndPrintNarudzbaDOB(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the four values in the order PrintNarudzbaDOBAsync packed them: FirmaID, ZagID,
        ''' xSortirano, sMessage.
        ''' </summary>
        Private Function OnBeginPrintNarudzbaDOB(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim xSortirano As String = CType(inValues(2),String)
            ' As in the other begin delegates, sMessage is only an input here; the local copy
            ' receives anything Begin writes.
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPrintNarudzbaDOB(FirmaID, ZagID, xSortirano, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the results array with the message first and the DataSet second.
        ''' </summary>
        Private Function OnEndPrintNarudzbaDOB(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet
            ' The default String is overwritten by EndPrintNarudzbaDOB through ByRef.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            retVal = Me.EndPrintNarudzbaDOB(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps ClientBase's args in PrintNarudzbaDOBCompletedEventArgs when the event has
        ''' subscribers.
        ''' </summary>
        Private Sub OnPrintNarudzbaDOBCompleted(ByVal state As Object)
            If (Not (Me.PrintNarudzbaDOBCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintNarudzbaDOBCompleted(Me, New PrintNarudzbaDOBCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintNarudzbaDOBAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal xSortirano As String, ByVal sMessage As String)
            Me.PrintNarudzbaDOBAsync(FirmaID, ZagID, xSortirano, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily builds the three delegates and starts the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub PrintNarudzbaDOBAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal xSortirano As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPrintNarudzbaDOBDelegate Is Nothing) Then
                Me.onBeginPrintNarudzbaDOBDelegate = AddressOf Me.OnBeginPrintNarudzbaDOB
            End If
            If (Me.onEndPrintNarudzbaDOBDelegate Is Nothing) Then
                Me.onEndPrintNarudzbaDOBDelegate = AddressOf Me.OnEndPrintNarudzbaDOB
            End If
            If (Me.onPrintNarudzbaDOBCompletedDelegate Is Nothing) Then
                Me.onPrintNarudzbaDOBCompletedDelegate = AddressOf Me.OnPrintNarudzbaDOBCompleted
            End If
            ' ZagID is boxed as an Integer at index 1 and unboxed as one in
            ' OnBeginPrintNarudzbaDOB.
            MyBase.InvokeAsync(Me.onBeginPrintNarudzbaDOBDelegate, New Object() {FirmaID, ZagID, xSortirano, sMessage}, Me.onEndPrintNarudzbaDOBDelegate, Me.onPrintNarudzbaDOBCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as PrintNarudzbaDOB, except that the header selection Zags is a String rather
        ''' than an Integer. This client passes it to the service without parsing it.
        ''' </summary>
        Public Function PrintNarudzbaDOB_Zbrino(ByVal FirmaID As String, ByVal Zags As String, ByVal xSortirano As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PrintNarudzbaDOB_Zbrino
            Return MyBase.Channel.PrintNarudzbaDOB_Zbrino(FirmaID, Zags, xSortirano, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half for PrintNarudzbaDOB_Zbrino; pair it with EndPrintNarudzbaDOB_Zbrino.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginPrintNarudzbaDOB_Zbrino(ByVal FirmaID As String, ByVal Zags As String, ByVal xSortirano As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPrintNarudzbaDOB_Zbrino
            Return MyBase.Channel.BeginPrintNarudzbaDOB_Zbrino(FirmaID, Zags, xSortirano, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, which returns the DataSet and fills sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndPrintNarudzbaDOB_Zbrino(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPrintNarudzbaDOB_Zbrino
            Return MyBase.Channel.EndPrintNarudzbaDOB_Zbrino(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, Zags, xSortirano and sMessage from indices 0 to 3. All four are
        ''' Strings, so a swapped order would not fail a cast and would silently send the wrong
        ''' values.
        ''' </summary>
        Private Function OnBeginPrintNarudzbaDOB_Zbrino(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Zags As String = CType(inValues(1),String)
            Dim xSortirano As String = CType(inValues(2),String)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginPrintNarudzbaDOB_Zbrino(FirmaID, Zags, xSortirano, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Produces the message-then-DataSet results array for the completed event.
        ''' </summary>
        Private Function OnEndPrintNarudzbaDOB_Zbrino(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet
            ' Starts from the default String so the ByRef argument to EndPrintNarudzbaDOB_Zbrino
            ' is initialised.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            retVal = Me.EndPrintNarudzbaDOB_Zbrino(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PrintNarudzbaDOB_ZbrinoCompleted only when its backing field shows a subscriber.
        ''' </summary>
        Private Sub OnPrintNarudzbaDOB_ZbrinoCompleted(ByVal state As Object)
            If (Not (Me.PrintNarudzbaDOB_ZbrinoCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrintNarudzbaDOB_ZbrinoCompleted(Me, New PrintNarudzbaDOB_ZbrinoCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub PrintNarudzbaDOB_ZbrinoAsync(ByVal FirmaID As String, ByVal Zags As String, ByVal xSortirano As String, ByVal sMessage As String)
            Me.PrintNarudzbaDOB_ZbrinoAsync(FirmaID, Zags, xSortirano, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches this operation's delegates on first use and starts the call.
        ''' </summary>
        Public Overloads Sub PrintNarudzbaDOB_ZbrinoAsync(ByVal FirmaID As String, ByVal Zags As String, ByVal xSortirano As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginPrintNarudzbaDOB_ZbrinoDelegate Is Nothing) Then
                Me.onBeginPrintNarudzbaDOB_ZbrinoDelegate = AddressOf Me.OnBeginPrintNarudzbaDOB_Zbrino
            End If
            If (Me.onEndPrintNarudzbaDOB_ZbrinoDelegate Is Nothing) Then
                Me.onEndPrintNarudzbaDOB_ZbrinoDelegate = AddressOf Me.OnEndPrintNarudzbaDOB_Zbrino
            End If
            If (Me.onPrintNarudzbaDOB_ZbrinoCompletedDelegate Is Nothing) Then
                Me.onPrintNarudzbaDOB_ZbrinoCompletedDelegate = AddressOf Me.OnPrintNarudzbaDOB_ZbrinoCompleted
            End If
            ' All four inputs are Strings and are read back by position in
            ' OnBeginPrintNarudzbaDOB_Zbrino.
            MyBase.InvokeAsync(Me.onBeginPrintNarudzbaDOB_ZbrinoDelegate, New Object() {FirmaID, Zags, xSortirano, sMessage}, Me.onEndPrintNarudzbaDOB_ZbrinoDelegate, Me.onPrintNarudzbaDOB_ZbrinoCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a String result and also a message through the ByRef
        ''' sMessage.
        ''' </summary>
        Public Function NarudzbeDob_Info(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal SifraArt As String, ByVal Katbr As String, ByVal Dobavljac As String, ByRef sMessage As String) As String Implements LineWin.CloudRM.ICloudRM.NarudzbeDob_Info
            Return MyBase.Channel.NarudzbeDob_Info(FirmaID, Skladiste, SifraArt, Katbr, Dobavljac, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half; Skladiste is the only non-String input.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function BeginNarudzbeDob_Info(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal SifraArt As String, ByVal Katbr As String, ByVal Dobavljac As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginNarudzbeDob_Info
            Return MyBase.Channel.BeginNarudzbeDob_Info(FirmaID, Skladiste, SifraArt, Katbr, Dobavljac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half, which returns the String result and writes the message into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>
        Public Function EndNarudzbeDob_Info(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRM.ICloudRM.EndNarudzbeDob_Info
            Return MyBase.Channel.EndNarudzbeDob_Info(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks six values by position: FirmaID 0, Skladiste 1 as Short, SifraArt 2, Katbr 3,
        ''' Dobavljac 4, sMessage 5.
        ''' </summary>
        Private Function OnBeginNarudzbeDob_Info(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim SifraArt As String = CType(inValues(2),String)
            Dim Katbr As String = CType(inValues(3),String)
            Dim Dobavljac As String = CType(inValues(4),String)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginNarudzbeDob_Info(FirmaID, Skladiste, SifraArt, Katbr, Dobavljac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packs the end result in the same layout as the DataSet operations, with a String in
        ''' place of the DataSet.
        ''' </summary>
        Private Function OnEndNarudzbeDob_Info(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            retVal = Me.EndNarudzbeDob_Info(sMessage, result)
            ' The message sits at index 0 and the String result at index 1, the reverse of the
            ' order End returns them in.
            Return New Object() {sMessage, retVal}
        End Function
        
    End Class
    
End Namespace
