' Forwards a set of remote service operations through a WCF channel, offering most of them in
' three calling styles that end up on the same channel. The blocking method and the Begin/End pair
' call MyBase.Channel directly, and ByRef arguments carry values back from the reply. The
' event-based Async methods pack their arguments into an object array and pass it to
' ClientBase.InvokeAsync with three delegates that are created once and then reused. OnBeginXxx
' unpacks the array by index and calls BeginXxx. OnEndXxx calls EndXxx and packs the returned
' values into a result array, and OnXxxCompleted raises XxxCompleted with that array. Each
' operation's pack order, unpack indices and result layout must stay in step with one another.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts once OnEndRashod_Stalna has returned or
        ''' thrown. state carries the InvokeAsyncCompletedEventArgs that ClientBase builds from the
        ''' end delegate's result array or its exception, so the cast restores the type that
        ''' ClientBase passed in.
        ''' </summary>
        Private Sub OnRashod_StalnaCompleted(ByVal state As Object)
            ' Rashod_StalnaCompletedEvent is the hidden backing field that Visual Basic declares
            ' for the Rashod_StalnaCompleted event. It is Nothing while no handler is attached,
            ' and then the results are dropped without building event args.
            If (Not (Me.Rashod_StalnaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed on unchanged. When the end
                ' call threw, Error holds that exception, so handlers must check it before reading
                ' any result.
                RaiseEvent Rashod_StalnaCompleted(Me, New Rashod_StalnaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Without a user state, handlers
        ''' cannot tell overlapping Rashod_Stalna calls apart through e.UserState.
        ''' </summary>
        Public Overloads Sub Rashod_StalnaAsync(ByVal Firma As String, ByVal NizKandidata As String, ByVal DoDat As Date, ByVal Opis As String)
            Me.Rashod_StalnaAsync(Firma, NizKandidata, DoDat, Opis, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking. The four arguments go into an object array in the
        ''' order Firma, NizKandidata, DoDat, Opis. The begin handler reads them back by that
        ''' position, and the completed event later carries userState back to the handler.
        ''' </summary>
        Public Overloads Sub Rashod_StalnaAsync(ByVal Firma As String, ByVal NizKandidata As String, ByVal DoDat As Date, ByVal Opis As String, ByVal userState As Object)
            ' Each of the three delegates is created on first use and kept in an instance field,
            ' so later calls on the same client reuse the same delegate objects.
            If (Me.onBeginRashod_StalnaDelegate Is Nothing) Then
                Me.onBeginRashod_StalnaDelegate = AddressOf Me.OnBeginRashod_Stalna
            End If
            If (Me.onEndRashod_StalnaDelegate Is Nothing) Then
                Me.onEndRashod_StalnaDelegate = AddressOf Me.OnEndRashod_Stalna
            End If
            If (Me.onRashod_StalnaCompletedDelegate Is Nothing) Then
                Me.onRashod_StalnaCompletedDelegate = AddressOf Me.OnRashod_StalnaCompleted
            End If
            ' ClientBase.InvokeAsync first calls the begin delegate with the packed array. When
            ' the channel completes it calls the end delegate, and then it posts the completed
            ' delegate through the synchronization context captured at this call. A handler
            ' attached from a UI thread therefore runs on that thread.
            MyBase.InvokeAsync(Me.onBeginRashod_StalnaDelegate, New Object() {Firma, NizKandidata, DoDat, Opis}, Me.onEndRashod_StalnaDelegate, Me.onRashod_StalnaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: it sends the request and waits for the reply. Sirina and sMessage are
        ''' ByRef, so the values in the reply overwrite the caller's variables when the call
        ''' returns.
        ''' </summary>
        Public Function BrutoBilansReport(ByVal Firma As String, ByRef Sirina As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xObrJed As String, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.BrutoBilansReport
            Return MyBase.Channel.BrutoBilansReport(Firma, Sirina, OdDat, DoDat, xObrJed, PodZbirovi, DrugiJezik, PuniPromet, isPrometNula, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the same operation and returns at once; the EditorBrowsable setting hides it from
        ''' default IntelliSense lists. To get the DataSet and the reply's Sirina and sMessage, pass
        ''' the returned IAsyncResult to EndBrutoBilansReport.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrutoBilansReport(ByVal Firma As String, ByRef Sirina As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xObrJed As String, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBrutoBilansReport
            Return MyBase.Channel.BeginBrutoBilansReport(Firma, Sirina, OdDat, DoDat, xObrJed, PodZbirovi, DrugiJezik, PuniPromet, isPrometNula, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply tied to result if it has not yet arrived, writes the returned Sirina
        ''' and sMessage through ByRef and returns the DataSet. A fault or transport error surfaces
        ''' as an exception from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrutoBilansReport(ByRef Sirina As Integer, ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndBrutoBilansReport
            Return MyBase.Channel.EndBrutoBilansReport(Sirina, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Begin delegate for InvokeAsync. inValues is the ten-element array built in
        ''' BrutoBilansReportAsync, with Firma at index 0 and sMessage at index 9. For example, an
        ''' array that starts {"F", 80, ...} yields Firma = "F" and Sirina = 80.
        ''' </summary>
        Private Function OnBeginBrutoBilansReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim Sirina As Integer = CType(inValues(1),Integer)
            Dim OdDat As Date = CType(inValues(2),Date)
            Dim DoDat As Date = CType(inValues(3),Date)
            Dim xObrJed As String = CType(inValues(4),String)
            Dim PodZbirovi As Boolean = CType(inValues(5),Boolean)
            Dim DrugiJezik As Boolean = CType(inValues(6),Boolean)
            Dim PuniPromet As Boolean = CType(inValues(7),Boolean)
            Dim isPrometNula As Boolean = CType(inValues(8),Boolean)
            Dim sMessage As String = CType(inValues(9),String)
            ' Sirina and sMessage are locals here, so anything written to them through the ByRef
            ' parameters of the Begin call stays inside this method. The values from the reply
            ' reach the caller only through OnEndBrutoBilansReport.
            Return Me.BeginBrutoBilansReport(Firma, Sirina, OdDat, DoDat, xObrJed, PodZbirovi, DrugiJezik, PuniPromet, isPrometNula, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End delegate for InvokeAsync. It runs on the completion path, and the array it returns
        ''' becomes e.Results in OnBrutoBilansReportCompleted.
        ''' </summary>
        Private Function OnEndBrutoBilansReport(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization returns the type's default, 0 here and Nothing for
            ' sMessage. This gives the ByRef arguments a starting value before
            ' EndBrutoBilansReport overwrites them from the reply.
            Dim Sirina As Integer = Me.GetDefaultValueForInitialization(Of Integer)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndBrutoBilansReport(Sirina, sMessage, result)
            ' Results are laid out as Sirina, sMessage, DataSet. A reply with width 120, message
            ' "OK" and a DataSet ds gives {120, "OK", ds}. Reordering this array changes what each
            ' index means to BrutoBilansReportCompletedEventArgs.
            Return New Object() {Sirina, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for BrutoBilansReportAsync. It does nothing when no handler is
        ''' attached; otherwise it wraps the ClientBase args in BrutoBilansReportCompletedEventArgs.
        ''' </summary>
        Private Sub OnBrutoBilansReportCompleted(ByVal state As Object)
            If (Not (Me.BrutoBilansReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrutoBilansReportCompleted(Me, New BrutoBilansReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload with userState set to Nothing. Sirina and sMessage are passed ByVal in the
        ''' Async form, so the caller's variables are never updated; the returned values arrive only
        ''' through the completed event.
        ''' </summary>
        Public Overloads Sub BrutoBilansReportAsync(ByVal Firma As String, ByVal Sirina As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xObrJed As String, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByVal sMessage As String)
            Me.BrutoBilansReportAsync(Firma, Sirina, OdDat, DoDat, xObrJed, PodZbirovi, DrugiJezik, PuniPromet, isPrometNula, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Packs the ten arguments in exactly the order OnBeginBrutoBilansReport reads them. Adding
        ''' or moving a parameter means changing this array, the unpack indices and the result
        ''' layout in OnEndBrutoBilansReport together.
        ''' </summary>
        Public Overloads Sub BrutoBilansReportAsync(ByVal Firma As String, ByVal Sirina As Integer, ByVal OdDat As Date, ByVal DoDat As Date, ByVal xObrJed As String, ByVal PodZbirovi As Boolean, ByVal DrugiJezik As Boolean, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBrutoBilansReportDelegate Is Nothing) Then
                Me.onBeginBrutoBilansReportDelegate = AddressOf Me.OnBeginBrutoBilansReport
            End If
            If (Me.onEndBrutoBilansReportDelegate Is Nothing) Then
                Me.onEndBrutoBilansReportDelegate = AddressOf Me.OnEndBrutoBilansReport
            End If
            If (Me.onBrutoBilansReportCompletedDelegate Is Nothing) Then
                Me.onBrutoBilansReportCompletedDelegate = AddressOf Me.OnBrutoBilansReportCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrutoBilansReportDelegate, New Object() {Firma, Sirina, OdDat, DoDat, xObrJed, PodZbirovi, DrugiJezik, PuniPromet, isPrometNula, sMessage}, Me.onEndBrutoBilansReportDelegate, Me.onBrutoBilansReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call for the report variant that has no Sirina. Only sMessage comes back ByRef,
        ''' next to the returned DataSet.
        ''' </summary>
        Public Function BrutoBilansReport_SuperAnalitika(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.BrutoBilansReport_SuperAnalitika
            Return MyBase.Channel.BrutoBilansReport_SuperAnalitika(Firma, OdDat, DoDat, PuniPromet, isPrometNula, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting. The DataSet and the returned sMessage are read by
        ''' passing the IAsyncResult to EndBrutoBilansReport_SuperAnalitika.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBrutoBilansReport_SuperAnalitika(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginBrutoBilansReport_SuperAnalitika
            Return MyBase.Channel.BeginBrutoBilansReport_SuperAnalitika(Firma, OdDat, DoDat, PuniPromet, isPrometNula, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed for the reply tied to result, writes sMessage and returns the DataSet.
        ''' Any fault reported by the channel is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBrutoBilansReport_SuperAnalitika(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndBrutoBilansReport_SuperAnalitika
            Return MyBase.Channel.EndBrutoBilansReport_SuperAnalitika(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the six-element array from BrutoBilansReport_SuperAnalitikaAsync by position: 0
        ''' Firma, 1 OdDat, 2 DoDat, 3 PuniPromet, 4 isPrometNula, 5 sMessage.
        ''' </summary>
        Private Function OnBeginBrutoBilansReport_SuperAnalitika(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            Dim PuniPromet As Boolean = CType(inValues(3),Boolean)
            Dim isPrometNula As Boolean = CType(inValues(4),Boolean)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginBrutoBilansReport_SuperAnalitika(Firma, OdDat, DoDat, PuniPromet, isPrometNula, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndBrutoBilansReport_SuperAnalitika(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts as Nothing so it can be passed ByRef, and the End call then fills it
            ' from the reply.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndBrutoBilansReport_SuperAnalitika(sMessage, result)
            ' Results are laid out as the message at index 0 and the DataSet at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises BrutoBilans_SuperAnalitikaCompleted only when a handler is attached. A failed end
        ''' call reaches handlers through e.Error rather than as an exception thrown here.
        ''' </summary>
        Private Sub OnBrutoBilansReport_SuperAnalitikaCompleted(ByVal state As Object)
            If (Not (Me.BrutoBilansReport_SuperAnalitikaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent BrutoBilansReport_SuperAnalitikaCompleted(Me, New BrutoBilansReport_SuperAnalitikaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub BrutoBilansReport_SuperAnalitikaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByVal sMessage As String)
            Me.BrutoBilansReport_SuperAnalitikaAsync(Firma, OdDat, DoDat, PuniPromet, isPrometNula, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same three-delegate flow as BrutoBilansReportAsync. The array order at the
        ''' InvokeAsync call must match the indices used in OnBeginBrutoBilansReport_SuperAnalitika.
        ''' </summary>
        Public Overloads Sub BrutoBilansReport_SuperAnalitikaAsync(ByVal Firma As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal PuniPromet As Boolean, ByVal isPrometNula As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBrutoBilansReport_SuperAnalitikaDelegate Is Nothing) Then
                Me.onBeginBrutoBilansReport_SuperAnalitikaDelegate = AddressOf Me.OnBeginBrutoBilansReport_SuperAnalitika
            End If
            If (Me.onEndBrutoBilansReport_SuperAnalitikaDelegate Is Nothing) Then
                Me.onEndBrutoBilansReport_SuperAnalitikaDelegate = AddressOf Me.OnEndBrutoBilansReport_SuperAnalitika
            End If
            If (Me.onBrutoBilansReport_SuperAnalitikaCompletedDelegate Is Nothing) Then
                Me.onBrutoBilansReport_SuperAnalitikaCompletedDelegate = AddressOf Me.OnBrutoBilansReport_SuperAnalitikaCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginBrutoBilansReport_SuperAnalitikaDelegate, New Object() {Firma, OdDat, DoDat, PuniPromet, isPrometNula, sMessage}, Me.onEndBrutoBilansReport_SuperAnalitikaDelegate, Me.onBrutoBilansReport_SuperAnalitikaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that takes two Short values, zaGodinu and Vrsta. sMessage is ByRef and
        ''' receives the service's text when the call returns with the DataSet.
        ''' </summary>
        Public Function KUFKIF_PopulateGW(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KUFKIF_PopulateGW
            Return MyBase.Channel.KUFKIF_PopulateGW(Firma, MyPosiljalac, zaGodinu, Vrsta, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once. Pass the IAsyncResult to EndKUFKIF_PopulateGW to
        ''' get the DataSet and sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKUFKIF_PopulateGW(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKUFKIF_PopulateGW
            Return MyBase.Channel.BeginKUFKIF_PopulateGW(Firma, MyPosiljalac, zaGodinu, Vrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply for result is in, then writes sMessage and returns the DataSet,
        ''' or throws the channel's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKUFKIF_PopulateGW(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKUFKIF_PopulateGW
            Return MyBase.Channel.EndKUFKIF_PopulateGW(sMessage, result)
        End Function
        
        ''' <summary>
        ''' zaGodinu and Vrsta were boxed as Short by KUFKIF_PopulateGWAsync, so CType unboxes them
        ''' to the same type. The array has five entries, with sMessage last at index 4.
        ''' </summary>
        Private Function OnBeginKUFKIF_PopulateGW(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim MyPosiljalac As String = CType(inValues(1),String)
            Dim zaGodinu As Short = CType(inValues(2),Short)
            Dim Vrsta As Short = CType(inValues(3),Short)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginKUFKIF_PopulateGW(Firma, MyPosiljalac, zaGodinu, Vrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results are laid out as sMessage then DataSet, the same layout as the other DataSet
        ''' calls that have one out value.
        ''' </summary>
        Private Function OnEndKUFKIF_PopulateGW(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndKUFKIF_PopulateGW(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion to KUFKIF_PopulateGWCompleted handlers, and skips building event
        ''' args when there are none.
        ''' </summary>
        Private Sub OnKUFKIF_PopulateGWCompleted(ByVal state As Object)
            If (Not (Me.KUFKIF_PopulateGWCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KUFKIF_PopulateGWCompleted(Me, New KUFKIF_PopulateGWCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that sets userState to Nothing.
        ''' </summary>
        Public Overloads Sub KUFKIF_PopulateGWAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByVal sMessage As String)
            Me.KUFKIF_PopulateGWAsync(Firma, MyPosiljalac, zaGodinu, Vrsta, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub KUFKIF_PopulateGWAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKUFKIF_PopulateGWDelegate Is Nothing) Then
                Me.onBeginKUFKIF_PopulateGWDelegate = AddressOf Me.OnBeginKUFKIF_PopulateGW
            End If
            If (Me.onEndKUFKIF_PopulateGWDelegate Is Nothing) Then
                Me.onEndKUFKIF_PopulateGWDelegate = AddressOf Me.OnEndKUFKIF_PopulateGW
            End If
            If (Me.onKUFKIF_PopulateGWCompletedDelegate Is Nothing) Then
                Me.onKUFKIF_PopulateGWCompletedDelegate = AddressOf Me.OnKUFKIF_PopulateGWCompleted
            End If
            ' Packs Firma, MyPosiljalac, zaGodinu, Vrsta and sMessage in the order that
            ' OnBeginKUFKIF_PopulateGW reads them.
            MyBase.InvokeAsync(Me.onBeginKUFKIF_PopulateGWDelegate, New Object() {Firma, MyPosiljalac, zaGodinu, Vrsta, sMessage}, Me.onEndKUFKIF_PopulateGWDelegate, Me.onKUFKIF_PopulateGWCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes the same inputs as KUFKIF_PopulateGW but returns a byte array instead of a
        ''' DataSet. isZip is ByRef here, so the reply can set it along with sMessage.
        ''' </summary>
        Public Function KUFKIF_PopulateGW_Byte(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef isZip As Boolean, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.KUFKIF_PopulateGW_Byte
            Return MyBase.Channel.KUFKIF_PopulateGW_Byte(Firma, MyPosiljalac, zaGodinu, Vrsta, isZip, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting. The bytes, isZip and sMessage are all read back through
        ''' EndKUFKIF_PopulateGW_Byte.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKUFKIF_PopulateGW_Byte(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByRef isZip As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKUFKIF_PopulateGW_Byte
            Return MyBase.Channel.BeginKUFKIF_PopulateGW_Byte(Firma, MyPosiljalac, zaGodinu, Vrsta, isZip, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits if needed, writes the reply's isZip and sMessage through ByRef and returns the
        ''' byte array. Channel faults are thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKUFKIF_PopulateGW_Byte(ByRef isZip As Boolean, ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndKUFKIF_PopulateGW_Byte
            Return MyBase.Channel.EndKUFKIF_PopulateGW_Byte(isZip, sMessage, result)
        End Function
        
        ''' <summary>
        ''' Six-element array: isZip sits at index 4 and sMessage at index 5, one slot later than
        ''' sMessage in OnBeginKUFKIF_PopulateGW.
        ''' </summary>
        Private Function OnBeginKUFKIF_PopulateGW_Byte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim MyPosiljalac As String = CType(inValues(1),String)
            Dim zaGodinu As Short = CType(inValues(2),Short)
            Dim Vrsta As Short = CType(inValues(3),Short)
            Dim isZip As Boolean = CType(inValues(4),Boolean)
            Dim sMessage As String = CType(inValues(5),String)
            Return Me.BeginKUFKIF_PopulateGW_Byte(Firma, MyPosiljalac, zaGodinu, Vrsta, isZip, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndKUFKIF_PopulateGW_Byte(ByVal result As System.IAsyncResult) As Object()
            ' isZip starts as False and sMessage as Nothing, then EndKUFKIF_PopulateGW_Byte
            ' overwrites both from the reply.
            Dim isZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndKUFKIF_PopulateGW_Byte(isZip, sMessage, result)
            ' Results are laid out as isZip, sMessage, bytes. A reply with isZip True, message
            ' "done" and a 2,048-byte array gives {True, "done", bytes}, and the flag arrives
            ' boxed.
            Return New Object() {isZip, sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KUFKIF_PopulateGW_ByteCompleted when a handler is attached, wrapping the
        ''' ClientBase args in the operation's own event args type.
        ''' </summary>
        Private Sub OnKUFKIF_PopulateGW_ByteCompleted(ByVal state As Object)
            If (Not (Me.KUFKIF_PopulateGW_ByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KUFKIF_PopulateGW_ByteCompleted(Me, New KUFKIF_PopulateGW_ByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that sets userState to Nothing. isZip is ByVal here, so only the completed
        ''' event carries the reply's value.
        ''' </summary>
        Public Overloads Sub KUFKIF_PopulateGW_ByteAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByVal isZip As Boolean, ByVal sMessage As String)
            Me.KUFKIF_PopulateGW_ByteAsync(Firma, MyPosiljalac, zaGodinu, Vrsta, isZip, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub KUFKIF_PopulateGW_ByteAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal zaGodinu As Short, ByVal Vrsta As Short, ByVal isZip As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKUFKIF_PopulateGW_ByteDelegate Is Nothing) Then
                Me.onBeginKUFKIF_PopulateGW_ByteDelegate = AddressOf Me.OnBeginKUFKIF_PopulateGW_Byte
            End If
            If (Me.onEndKUFKIF_PopulateGW_ByteDelegate Is Nothing) Then
                Me.onEndKUFKIF_PopulateGW_ByteDelegate = AddressOf Me.OnEndKUFKIF_PopulateGW_Byte
            End If
            If (Me.onKUFKIF_PopulateGW_ByteCompletedDelegate Is Nothing) Then
                Me.onKUFKIF_PopulateGW_ByteCompletedDelegate = AddressOf Me.OnKUFKIF_PopulateGW_ByteCompleted
            End If
            ' Array order Firma, MyPosiljalac, zaGodinu, Vrsta, isZip, sMessage must match the
            ' indices in OnBeginKUFKIF_PopulateGW_Byte.
            MyBase.InvokeAsync(Me.onBeginKUFKIF_PopulateGW_ByteDelegate, New Object() {Firma, MyPosiljalac, zaGodinu, Vrsta, isZip, sMessage}, Me.onEndKUFKIF_PopulateGW_ByteDelegate, Me.onKUFKIF_PopulateGW_ByteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch by Firma and an integer ID. sMessage comes back ByRef along with the
        ''' DataSet.
        ''' </summary>
        Public Function KUFKIF_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.KUFKIF_Load
            Return MyBase.Channel.KUFKIF_Load(Firma, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the fetch and returns at once. EndKUFKIF_Load with the returned IAsyncResult
        ''' yields the DataSet and sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKUFKIF_Load(ByVal Firma As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKUFKIF_Load
            Return MyBase.Channel.BeginKUFKIF_Load(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply tied to result if needed, writes sMessage and returns the DataSet,
        ''' or throws the reported fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKUFKIF_Load(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudGK.ICloudGK.EndKUFKIF_Load
            Return MyBase.Channel.EndKUFKIF_Load(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Three-element array: index 0 Firma, 1 ID, 2 sMessage.
        ''' </summary>
        Private Function OnBeginKUFKIF_Load(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim ID As Integer = CType(inValues(1),Integer)
            Dim sMessage As String = CType(inValues(2),String)
            Return Me.BeginKUFKIF_Load(Firma, ID, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndKUFKIF_Load(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndKUFKIF_Load(sMessage, result)
            ' Results are laid out as sMessage at index 0 and the DataSet at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Skips the work when nobody listens to KUFKIF_LoadCompleted; otherwise it passes the
        ''' results, error, cancel flag and user state on.
        ''' </summary>
        Private Sub OnKUFKIF_LoadCompleted(ByVal state As Object)
            If (Not (Me.KUFKIF_LoadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KUFKIF_LoadCompleted(Me, New KUFKIF_LoadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that sets userState to Nothing.
        ''' </summary>
        Public Overloads Sub KUFKIF_LoadAsync(ByVal Firma As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.KUFKIF_LoadAsync(Firma, ID, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub KUFKIF_LoadAsync(ByVal Firma As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKUFKIF_LoadDelegate Is Nothing) Then
                Me.onBeginKUFKIF_LoadDelegate = AddressOf Me.OnBeginKUFKIF_Load
            End If
            If (Me.onEndKUFKIF_LoadDelegate Is Nothing) Then
                Me.onEndKUFKIF_LoadDelegate = AddressOf Me.OnEndKUFKIF_Load
            End If
            If (Me.onKUFKIF_LoadCompletedDelegate Is Nothing) Then
                Me.onKUFKIF_LoadCompletedDelegate = AddressOf Me.OnKUFKIF_LoadCompleted
            End If
            ' Packs Firma, ID and sMessage in the order that OnBeginKUFKIF_Load reads them.
            MyBase.InvokeAsync(Me.onBeginKUFKIF_LoadDelegate, New Object() {Firma, ID, sMessage}, Me.onEndKUFKIF_LoadDelegate, Me.onKUFKIF_LoadCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Sends the DataSet DS with Firma and MyPosiljalac and returns the service's Boolean
        ''' answer. sMessage receives the reply's text ByRef.
        ''' </summary>
        Public Function KUFKIF_Snimi(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String) As Boolean Implements LineWin.CloudGK.ICloudGK.KUFKIF_Snimi
            Return MyBase.Channel.KUFKIF_Snimi(Firma, MyPosiljalac, DS, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the send without waiting. The Boolean and sMessage come back through
        ''' EndKUFKIF_Snimi.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKUFKIF_Snimi(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginKUFKIF_Snimi
            Return MyBase.Channel.BeginKUFKIF_Snimi(Firma, MyPosiljalac, DS, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply for result arrives, writes sMessage and returns the Boolean, or
        ''' throws the channel's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKUFKIF_Snimi(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Boolean Implements LineWin.CloudGK.ICloudGK.EndKUFKIF_Snimi
            Return MyBase.Channel.EndKUFKIF_Snimi(sMessage, result)
        End Function
        
        Private Function OnBeginKUFKIF_Snimi(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String = CType(inValues(0),String)
            Dim MyPosiljalac As String = CType(inValues(1),String)
            ' DS is cast back from the Object slot at index 2; the array holds a reference, so
            ' this is the same DataSet object that KUFKIF_SnimiAsync packed.
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginKUFKIF_Snimi(Firma, MyPosiljalac, DS, sMessage, callback, asyncState)
        End Function
        
        Private Function OnEndKUFKIF_Snimi(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As Boolean = Me.EndKUFKIF_Snimi(sMessage, result)
            ' Results are laid out as sMessage then the Boolean, which is boxed, so handlers
            ' receive it as an Object at index 1.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises KUFKIF_SnimiCompleted only when a handler is attached. Errors from the end call
        ''' reach handlers through e.Error.
        ''' </summary>
        Private Sub OnKUFKIF_SnimiCompleted(ByVal state As Object)
            If (Not (Me.KUFKIF_SnimiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent KUFKIF_SnimiCompleted(Me, New KUFKIF_SnimiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that sets userState to Nothing.
        ''' </summary>
        Public Overloads Sub KUFKIF_SnimiAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String)
            Me.KUFKIF_SnimiAsync(Firma, MyPosiljalac, DS, sMessage, Nothing)
        End Sub
        
        Public Overloads Sub KUFKIF_SnimiAsync(ByVal Firma As String, ByVal MyPosiljalac As String, ByVal DS As System.Data.DataSet, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKUFKIF_SnimiDelegate Is Nothing) Then
                Me.onBeginKUFKIF_SnimiDelegate = AddressOf Me.OnBeginKUFKIF_Snimi
            End If
            If (Me.onEndKUFKIF_SnimiDelegate Is Nothing) Then
                Me.onEndKUFKIF_SnimiDelegate = AddressOf Me.OnEndKUFKIF_Snimi
            End If
            If (Me.onKUFKIF_SnimiCompletedDelegate Is Nothing) Then
                Me.onKUFKIF_SnimiCompletedDelegate = AddressOf Me.OnKUFKIF_SnimiCompleted
            End If
            ' Packs Firma, MyPosiljalac, DS and sMessage in the order that OnBeginKUFKIF_Snimi
            ' reads them back.
            MyBase.InvokeAsync(Me.onBeginKUFKIF_SnimiDelegate, New Object() {Firma, MyPosiljalac, DS, sMessage}, Me.onEndKUFKIF_SnimiDelegate, Me.onKUFKIF_SnimiCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns a byte array for the given Firma, xNalozi and Short iVrsta.
        ''' sMessage is ByRef and holds the reply's text afterwards.
        ''' </summary>
        Public Function GK_SS_NaloziReport_Byte(ByVal Firma As String, ByVal xNalozi As String, ByVal iVrsta As Short, ByRef sMessage As String) As Byte() Implements LineWin.CloudGK.ICloudGK.GK_SS_NaloziReport_Byte
            Return MyBase.Channel.GK_SS_NaloziReport_Byte(Firma, xNalozi, iVrsta, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting. Pass the IAsyncResult to EndGK_SS_NaloziReport_Byte to
        ''' get the bytes and sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGK_SS_NaloziReport_Byte(ByVal Firma As String, ByVal xNalozi As String, ByVal iVrsta As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudGK.ICloudGK.BeginGK_SS_NaloziReport_Byte
            Return MyBase.Channel.BeginGK_SS_NaloziReport_Byte(Firma, xNalozi, iVrsta, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the reply tied to result if needed, writes sMessage and returns the byte
        ''' array, or throws the fault the channel reports.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_SS_NaloziReport_Byte(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.CloudGK.ICloudGK.EndGK_SS_NaloziReport_Byte
            Return MyBase.Channel.EndGK_SS_NaloziReport_Byte(sMessage, result)
        End Function
        
    End Class
    
End Namespace
