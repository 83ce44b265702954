' Exposes a set of remote operations to client code through a WCF channel, with up to three
' calling styles per operation: a blocking call, a Begin/End pair, and an event-based Async
' method. The blocking and Begin/End members pass their arguments straight to MyBase.Channel, so
' the service contract decides how they behave. The event-based path packs the arguments into an
' object array and hands it to ClientBase.InvokeAsync. InvokeAsync then calls a private OnBegin
' handler that unpacks the array, an OnEnd handler that packs the results, and an OnCompleted
' handler that raises the matching Completed event. For each operation, the array positions used
' when packing and unpacking must agree, and the sMessage value that comes back reaches event
' handlers only through the result array.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ServiceModel


Namespace CloudGK
    
    Partial Public Class CloudGKClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK)
        Implements LineWin.CloudGK.ICloudGK
        
        ''' <summary>
        ''' Completes a call started with the matching Begin method and must receive the
        ''' IAsyncResult that Begin returned on this client. A fault from the service is thrown here
        ''' as an exception, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGK_SnimiPoShemiBatch(ByVal result As System.IAsyncResult) As String Implements ICloudGK.EndGK_SnimiPoShemiBatch
            ' The base class's Channel property creates the channel on first access, and every
            ' operation on this client instance then shares it.
            Return MyBase.Channel.EndGK_SnimiPoShemiBatch(result)
        End Function
        
        ''' <summary>
        ''' Begin handler given to InvokeAsync. It receives the array built in
        ''' GK_SnimiPoShemiBatchAsync, so index 0 must hold FirmaID and index 1 must hold the
        ''' DataSet.
        ''' </summary>
        Private Function OnBeginGK_SnimiPoShemiBatch(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Option Strict requires an explicit CType because the array elements are typed
            ' Object. The conversion follows Visual Basic's runtime rules for Object.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim DS As System.Data.DataSet = CType(inValues(1),System.Data.DataSet)
            ' Goes through the public Begin method so the event-based path makes the same channel
            ' call as a direct Begin caller. The callback and asyncState come from InvokeAsync and
            ' must be passed through unchanged so it can find its completion context.
            Return Me.BeginGK_SnimiPoShemiBatch(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End handler for the event-based path. The array it returns becomes the Results of the
        ''' completed event, with the string reply at index 0.
        ''' </summary>
        Private Function OnEndGK_SnimiPoShemiBatch(ByVal result As System.IAsyncResult) As Object()
            ' A service fault thrown by End here is caught by InvokeAsync and passed to the
            ' completed event as Error instead of reaching the caller.
            Dim retVal As String = Me.EndGK_SnimiPoShemiBatch(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion handler that InvokeAsync posts back. The state argument is the
        ''' InvokeAsyncCompletedEventArgs that InvokeAsync built for this call.
        ''' </summary>
        Private Sub OnGK_SnimiPoShemiBatchCompleted(ByVal state As Object)
            ' GK_SnimiPoShemiBatchCompletedEvent is the backing field Visual Basic creates for the
            ' event. When no handler is attached, the outcome, including any error, is dropped
            ' without notice.
            If (Not (Me.GK_SnimiPoShemiBatchCompletedEvent) Is Nothing) Then
                ' The cast is needed because InvokeAsync passes the completion state as Object.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the operation-specific event
                ' args, so handlers get typed access to the reply.
                RaiseEvent GK_SnimiPoShemiBatchCompleted(Me, New GK_SnimiPoShemiBatchCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as user state, so handlers cannot use UserState to tell
        ''' concurrent calls apart.
        ''' </summary>
        Public Overloads Sub GK_SnimiPoShemiBatchAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet)
            Me.GK_SnimiPoShemiBatchAsync(FirmaID, DS, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The reply arrives only through the GK_SnimiPoShemiBatchCompleted event.
        ''' </summary>
        Public Overloads Sub GK_SnimiPoShemiBatchAsync(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal userState As Object)
            ' The three delegates are created on first use and cached, so later calls reuse them.
            ' No lock guards these checks, so two threads racing here each assign a delegate to
            ' the same method.
            If (Me.onBeginGK_SnimiPoShemiBatchDelegate Is Nothing) Then
                Me.onBeginGK_SnimiPoShemiBatchDelegate = AddressOf Me.OnBeginGK_SnimiPoShemiBatch
            End If
            If (Me.onEndGK_SnimiPoShemiBatchDelegate Is Nothing) Then
                Me.onEndGK_SnimiPoShemiBatchDelegate = AddressOf Me.OnEndGK_SnimiPoShemiBatch
            End If
            If (Me.onGK_SnimiPoShemiBatchCompletedDelegate Is Nothing) Then
                Me.onGK_SnimiPoShemiBatchCompletedDelegate = AddressOf Me.OnGK_SnimiPoShemiBatchCompleted
            End If
            ' The array order {FirmaID, DS} sets the indexes that OnBeginGK_SnimiPoShemiBatch
            ' reads. InvokeAsync captures the caller's synchronization context, so a call started
            ' on a UI thread raises its completed event back on that thread.
            MyBase.InvokeAsync(Me.onBeginGK_SnimiPoShemiBatchDelegate, New Object() {FirmaID, DS}, Me.onEndGK_SnimiPoShemiBatchDelegate, Me.onGK_SnimiPoShemiBatchCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks the calling thread until the service replies or the binding's timeout expires.
        ''' Called from a UI thread, it freezes the interface for that time.
        ''' </summary>
        Public Function ProjeniObrJedUTekucu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal OBRJED As String) As String Implements ICloudGK.ProjeniObrJedUTekucu
            Return MyBase.Channel.ProjeniObrJedUTekucu(FirmaID, VN, NALOG, DATNALOG, OBRJED)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. Whoever starts it must later call
        ''' EndProjeniObrJedUTekucu with the returned IAsyncResult to get the string reply or the
        ''' fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginProjeniObrJedUTekucu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal OBRJED As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginProjeniObrJedUTekucu
            Return MyBase.Channel.BeginProjeniObrJedUTekucu(FirmaID, VN, NALOG, DATNALOG, OBRJED, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Pairs with BeginProjeniObrJedUTekucu, and each IAsyncResult should be ended once.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndProjeniObrJedUTekucu(ByVal result As System.IAsyncResult) As String Implements ICloudGK.EndProjeniObrJedUTekucu
            Return MyBase.Channel.EndProjeniObrJedUTekucu(result)
        End Function
        
        ''' <summary>
        ''' Reads the array in the order ProjeniObrJedUTekucuAsync builds it: FirmaID, VN, NALOG,
        ''' DATNALOG, OBRJED at indexes 0 to 4. Reordering either side shifts every value into the
        ''' wrong parameter.
        ''' </summary>
        Private Function OnBeginProjeniObrJedUTekucu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            ' DATNALOG was boxed as a Date when the array was built, and CType turns it back into
            ' a Date for the channel call.
            Dim DATNALOG As Date = CType(inValues(3),Date)
            Dim OBRJED As String = CType(inValues(4),String)
            Return Me.BeginProjeniObrJedUTekucu(FirmaID, VN, NALOG, DATNALOG, OBRJED, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single string reply at index 0 of the results that
        ''' ProjeniObrJedUTekucuCompletedEventArgs receives.
        ''' </summary>
        Private Function OnEndProjeniObrJedUTekucu(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndProjeniObrJedUTekucu(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnProjeniObrJedUTekucuCompleted(ByVal state As Object)
            ' With no subscriber, the completed call produces no visible effect.
            If (Not (Me.ProjeniObrJedUTekucuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent ProjeniObrJedUTekucuCompleted(Me, New ProjeniObrJedUTekucuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub ProjeniObrJedUTekucuAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal OBRJED As String)
            Me.ProjeniObrJedUTekucuAsync(FirmaID, VN, NALOG, DATNALOG, OBRJED, Nothing)
        End Sub
        
        Public Overloads Sub ProjeniObrJedUTekucuAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal OBRJED As String, ByVal userState As Object)
            ' Delegates are created once per client instance and reused by every later
            ' ProjeniObrJedUTekucuAsync call.
            If (Me.onBeginProjeniObrJedUTekucuDelegate Is Nothing) Then
                Me.onBeginProjeniObrJedUTekucuDelegate = AddressOf Me.OnBeginProjeniObrJedUTekucu
            End If
            If (Me.onEndProjeniObrJedUTekucuDelegate Is Nothing) Then
                Me.onEndProjeniObrJedUTekucuDelegate = AddressOf Me.OnEndProjeniObrJedUTekucu
            End If
            If (Me.onProjeniObrJedUTekucuCompletedDelegate Is Nothing) Then
                Me.onProjeniObrJedUTekucuCompletedDelegate = AddressOf Me.OnProjeniObrJedUTekucuCompleted
            End If
            ' The five-element array here is the only way the arguments reach
            ' OnBeginProjeniObrJedUTekucu. Its order must match the indexes read there.
            MyBase.InvokeAsync(Me.onBeginProjeniObrJedUTekucuDelegate, New Object() {FirmaID, VN, NALOG, DATNALOG, OBRJED}, Me.onEndProjeniObrJedUTekucuDelegate, Me.onProjeniObrJedUTekucuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByRef, so after the call returns, the caller's variable holds the message
        ''' sent back by the service, replacing the value passed in. The DataSet is the function's
        ''' return value.
        ''' </summary>
        Public Function BudgetIzvrsenjeReport(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPoObrJed As Boolean, ByVal NizObrJed As String, ByVal NizObrJedOpisno As String, ByVal isBezZAKK As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements ICloudGK.BudgetIzvrsenjeReport
            Return MyBase.Channel.BudgetIzvrsenjeReport(FirmaID, OdDat, DoDat, isPoObrJed, NizObrJed, NizObrJedOpisno, isBezZAKK, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage is ByRef to mirror the contract. The event-based path reads the returned
        ''' message from EndBudgetIzvrsenjeReport's sMessage, not from this parameter.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginBudgetIzvrsenjeReport(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPoObrJed As Boolean, ByVal NizObrJed As String, ByVal NizObrJedOpisno As String, ByVal isBezZAKK As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginBudgetIzvrsenjeReport
            Return MyBase.Channel.BeginBudgetIzvrsenjeReport(FirmaID, OdDat, DoDat, isPoObrJed, NizObrJed, NizObrJedOpisno, isBezZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The out value sMessage comes before the IAsyncResult, the parameter order the WCF
        ''' asynchronous pattern uses on End methods. On return, sMessage holds the service's
        ''' message alongside the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndBudgetIzvrsenjeReport(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudGK.EndBudgetIzvrsenjeReport
            ' A fault from the service is thrown here, so sMessage and the DataSet are both
            ' unavailable in that case.
            Return MyBase.Channel.EndBudgetIzvrsenjeReport(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Expects eight elements, in the order BudgetIzvrsenjeReportAsync builds them. The last,
        ''' at index 7, is the sMessage value sent to the service.
        ''' </summary>
        Private Function OnBeginBudgetIzvrsenjeReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            ' OdDat and DoDat are passed on as received. This code does not check that one comes
            ' before the other.
            Dim OdDat As Date = CType(inValues(1),Date)
            Dim DoDat As Date = CType(inValues(2),Date)
            ' isPoObrJed and isBezZAKK are boxed Booleans at indexes 3 and 6, and CType turns them
            ' back into Booleans.
            Dim isPoObrJed As Boolean = CType(inValues(3),Boolean)
            Dim NizObrJed As String = CType(inValues(4),String)
            Dim NizObrJedOpisno As String = CType(inValues(5),String)
            Dim isBezZAKK As Boolean = CType(inValues(6),Boolean)
            ' This local is a copy, so the ByRef pass into Begin cannot change the caller's
            ' string, which the Async method received ByVal.
            Dim sMessage As String = CType(inValues(7),String)
            Return Me.BeginBudgetIzvrsenjeReport(FirmaID, OdDat, DoDat, isPoObrJed, NizObrJed, NizObrJedOpisno, isBezZAKK, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts sMessage at index 0 and the DataSet at index 1.
        ''' BudgetIzvrsenjeReportCompletedEventArgs receives that array as Results, so the order
        ''' must stay fixed.
        ''' </summary>
        Private Function OnEndBudgetIzvrsenjeReport(ByVal result As System.IAsyncResult) As Object()
            ' GetDefaultValueForInitialization(Of String) yields Nothing. The variable only needs
            ' a value before it is passed ByRef, and End overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndBudgetIzvrsenjeReport(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnBudgetIzvrsenjeReportCompleted(ByVal state As Object)
            ' Raises the event only when a handler is attached. Otherwise the DataSet and the
            ' message are discarded.
            If (Not (Me.BudgetIzvrsenjeReportCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                ' The user state given to BudgetIzvrsenjeReportAsync comes back as UserState,
                ' letting a handler match the reply to its request.
                RaiseEvent BudgetIzvrsenjeReportCompleted(Me, New BudgetIzvrsenjeReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the report call with Nothing as user state.
        ''' </summary>
        Public Overloads Sub BudgetIzvrsenjeReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPoObrJed As Boolean, ByVal NizObrJed As String, ByVal NizObrJedOpisno As String, ByVal isBezZAKK As Boolean, ByVal sMessage As String)
            Me.BudgetIzvrsenjeReportAsync(FirmaID, OdDat, DoDat, isPoObrJed, NizObrJed, NizObrJedOpisno, isBezZAKK, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal in the event-based overloads. The message the service returns is
        ''' available only in the completed event's results.
        ''' </summary>
        Public Overloads Sub BudgetIzvrsenjeReportAsync(ByVal FirmaID As String, ByVal OdDat As Date, ByVal DoDat As Date, ByVal isPoObrJed As Boolean, ByVal NizObrJed As String, ByVal NizObrJedOpisno As String, ByVal isBezZAKK As Boolean, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginBudgetIzvrsenjeReportDelegate Is Nothing) Then
                Me.onBeginBudgetIzvrsenjeReportDelegate = AddressOf Me.OnBeginBudgetIzvrsenjeReport
            End If
            If (Me.onEndBudgetIzvrsenjeReportDelegate Is Nothing) Then
                Me.onEndBudgetIzvrsenjeReportDelegate = AddressOf Me.OnEndBudgetIzvrsenjeReport
            End If
            If (Me.onBudgetIzvrsenjeReportCompletedDelegate Is Nothing) Then
                Me.onBudgetIzvrsenjeReportCompletedDelegate = AddressOf Me.OnBudgetIzvrsenjeReportCompleted
            End If
            ' Boxes the two dates and two Booleans into the object array at indexes 1, 2, 3 and 6,
            ' matching the reads in OnBeginBudgetIzvrsenjeReport.
            MyBase.InvokeAsync(Me.onBeginBudgetIzvrsenjeReportDelegate, New Object() {FirmaID, OdDat, DoDat, isPoObrJed, NizObrJed, NizObrJedOpisno, isBezZAKK, sMessage}, Me.onEndBudgetIzvrsenjeReportDelegate, Me.onBudgetIzvrsenjeReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Koef is a Decimal, so it reaches the service with no binary floating-point conversion on
        ''' this side.
        ''' </summary>
        Public Function PreracunajPoKoeficijentu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Koef As Decimal) As String Implements ICloudGK.PreracunajPoKoeficijentu
            Return MyBase.Channel.PreracunajPoKoeficijentu(FirmaID, VN, NALOG, DATNALOG, Koef)
        End Function
        
        ''' <summary>
        ''' Starts the recalculation without blocking. The reply string is read through
        ''' EndPreracunajPoKoeficijentu.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPreracunajPoKoeficijentu(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Koef As Decimal, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginPreracunajPoKoeficijentu
            Return MyBase.Channel.BeginPreracunajPoKoeficijentu(FirmaID, VN, NALOG, DATNALOG, Koef, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPreracunajPoKoeficijentu(ByVal result As System.IAsyncResult) As String Implements ICloudGK.EndPreracunajPoKoeficijentu
            Return MyBase.Channel.EndPreracunajPoKoeficijentu(result)
        End Function
        
        ''' <summary>
        ''' Unpacks FirmaID, VN, NALOG, DATNALOG and Koef from indexes 0 to 4, mirroring the array
        ''' built in PreracunajPoKoeficijentuAsync.
        ''' </summary>
        Private Function OnBeginPreracunajPoKoeficijentu(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim NALOG As String = CType(inValues(2),String)
            Dim DATNALOG As Date = CType(inValues(3),Date)
            ' CType converts the boxed element at index 4 back into the Decimal expected by the
            ' channel call.
            Dim Koef As Decimal = CType(inValues(4),Decimal)
            Return Me.BeginPreracunajPoKoeficijentu(FirmaID, VN, NALOG, DATNALOG, Koef, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single string reply at index 0 for the completed event.
        ''' </summary>
        Private Function OnEndPreracunajPoKoeficijentu(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndPreracunajPoKoeficijentu(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPreracunajPoKoeficijentuCompleted(ByVal state As Object)
            ' Without a subscriber, the reply and any error are dropped.
            If (Not (Me.PreracunajPoKoeficijentuCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent PreracunajPoKoeficijentuCompleted(Me, New PreracunajPoKoeficijentuCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no user state.
        ''' </summary>
        Public Overloads Sub PreracunajPoKoeficijentuAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Koef As Decimal)
            Me.PreracunajPoKoeficijentuAsync(FirmaID, VN, NALOG, DATNALOG, Koef, Nothing)
        End Sub
        
        Public Overloads Sub PreracunajPoKoeficijentuAsync(ByVal FirmaID As String, ByVal VN As String, ByVal NALOG As String, ByVal DATNALOG As Date, ByVal Koef As Decimal, ByVal userState As Object)
            ' Caches the delegates on first use, so repeated calls do not allocate new ones.
            If (Me.onBeginPreracunajPoKoeficijentuDelegate Is Nothing) Then
                Me.onBeginPreracunajPoKoeficijentuDelegate = AddressOf Me.OnBeginPreracunajPoKoeficijentu
            End If
            If (Me.onEndPreracunajPoKoeficijentuDelegate Is Nothing) Then
                Me.onEndPreracunajPoKoeficijentuDelegate = AddressOf Me.OnEndPreracunajPoKoeficijentu
            End If
            If (Me.onPreracunajPoKoeficijentuCompletedDelegate Is Nothing) Then
                Me.onPreracunajPoKoeficijentuCompletedDelegate = AddressOf Me.OnPreracunajPoKoeficijentuCompleted
            End If
            ' Koef is boxed at index 4 of this array. InvokeAsync raises
            ' PreracunajPoKoeficijentuCompleted once the channel call ends.
            MyBase.InvokeAsync(Me.onBeginPreracunajPoKoeficijentuDelegate, New Object() {FirmaID, VN, NALOG, DATNALOG, Koef}, Me.onEndPreracunajPoKoeficijentuDelegate, Me.onPreracunajPoKoeficijentuCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' DatNalog is a String here, unlike the Date used by the neighbouring operations, so the
        ''' caller chooses its text format and it reaches the service unchanged. sMessage returns
        ''' ByRef alongside the DataSet.
        ''' </summary>
        Public Function SS_Posto_PopulateGRID(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByRef sMessage As String) As System.Data.DataSet Implements ICloudGK.SS_Posto_PopulateGRID
            Return MyBase.Channel.SS_Posto_PopulateGRID(FirmaID, VN, Nalog, DatNalog, sMessage)
        End Function
        
        ''' <summary>
        ''' sMessage must be supplied on Begin as well, because the contract treats it as both input
        ''' and output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginSS_Posto_PopulateGRID(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginSS_Posto_PopulateGRID
            Return MyBase.Channel.BeginSS_Posto_PopulateGRID(FirmaID, VN, Nalog, DatNalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet and writes the service's message into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndSS_Posto_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudGK.EndSS_Posto_PopulateGRID
            Return MyBase.Channel.EndSS_Posto_PopulateGRID(sMessage, result)
        End Function
        
        ''' <summary>
        ''' All five array elements are Strings, including DatNalog at index 3, and they must follow
        ''' the order used in SS_Posto_PopulateGRIDAsync.
        ''' </summary>
        Private Function OnBeginSS_Posto_PopulateGRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim DatNalog As String = CType(inValues(3),String)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginSS_Posto_PopulateGRID(FirmaID, VN, Nalog, DatNalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Results carry sMessage at index 0 and the DataSet at index 1 into
        ''' SS_Posto_PopulateGRIDCompletedEventArgs.
        ''' </summary>
        Private Function OnEndSS_Posto_PopulateGRID(ByVal result As System.IAsyncResult) As Object()
            ' Starts as Nothing and is filled by EndSS_Posto_PopulateGRID.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndSS_Posto_PopulateGRID(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnSS_Posto_PopulateGRIDCompleted(ByVal state As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.SS_Posto_PopulateGRIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent SS_Posto_PopulateGRIDCompleted(Me, New SS_Posto_PopulateGRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as user state.
        ''' </summary>
        Public Overloads Sub SS_Posto_PopulateGRIDAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal sMessage As String)
            Me.SS_Posto_PopulateGRIDAsync(FirmaID, VN, Nalog, DatNalog, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The sMessage passed here only travels to the service. The returned message comes back
        ''' through the completed event.
        ''' </summary>
        Public Overloads Sub SS_Posto_PopulateGRIDAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginSS_Posto_PopulateGRIDDelegate Is Nothing) Then
                Me.onBeginSS_Posto_PopulateGRIDDelegate = AddressOf Me.OnBeginSS_Posto_PopulateGRID
            End If
            If (Me.onEndSS_Posto_PopulateGRIDDelegate Is Nothing) Then
                Me.onEndSS_Posto_PopulateGRIDDelegate = AddressOf Me.OnEndSS_Posto_PopulateGRID
            End If
            If (Me.onSS_Posto_PopulateGRIDCompletedDelegate Is Nothing) Then
                Me.onSS_Posto_PopulateGRIDCompletedDelegate = AddressOf Me.OnSS_Posto_PopulateGRIDCompleted
            End If
            ' The array order FirmaID, VN, Nalog, DatNalog, sMessage fixes the indexes read by
            ' OnBeginSS_Posto_PopulateGRID.
            MyBase.InvokeAsync(Me.onBeginSS_Posto_PopulateGRIDDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, sMessage}, Me.onEndSS_Posto_PopulateGRIDDelegate, Me.onSS_Posto_PopulateGRIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Returns a String result and also fills the caller's sMessage ByRef, so two separate
        ''' strings come back from one call.
        ''' </summary>
        Public Function Galrania_Payroll(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByRef sMessage As String) As String Implements ICloudGK.Galrania_Payroll
            Return MyBase.Channel.Galrania_Payroll(FirmaID, VN, Nalog, DatNalog, sMessage)
        End Function
        
        ''' <summary>
        ''' As with the other ByRef operations, the returned message is read from
        ''' EndGalrania_Payroll rather than from this sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGalrania_Payroll(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginGalrania_Payroll
            Return MyBase.Channel.BeginGalrania_Payroll(FirmaID, VN, Nalog, DatNalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Writes the service's message into sMessage and returns the main string result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGalrania_Payroll(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements ICloudGK.EndGalrania_Payroll
            Return MyBase.Channel.EndGalrania_Payroll(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks five elements. DatNalog at index 3 is a boxed Date, and the others are Strings.
        ''' </summary>
        Private Function OnBeginGalrania_Payroll(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim VN As String = CType(inValues(1),String)
            Dim Nalog As String = CType(inValues(2),String)
            Dim DatNalog As Date = CType(inValues(3),Date)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginGalrania_Payroll(FirmaID, VN, Nalog, DatNalog, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Both returned values are Strings, so sMessage at index 0 and retVal at index 1 could be
        ''' swapped without a compile error. Handlers would then silently read the wrong one.
        ''' </summary>
        Private Function OnEndGalrania_Payroll(ByVal result As System.IAsyncResult) As Object()
            ' Needs a value before the ByRef pass, and End replaces it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As String = Me.EndGalrania_Payroll(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnGalrania_PayrollCompleted(ByVal state As Object)
            ' When nothing listens, both strings are discarded.
            If (Not (Me.Galrania_PayrollCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Galrania_PayrollCompleted(Me, New Galrania_PayrollCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Starts the call with Nothing as user state.
        ''' </summary>
        Public Overloads Sub Galrania_PayrollAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal sMessage As String)
            Me.Galrania_PayrollAsync(FirmaID, VN, Nalog, DatNalog, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered through Galrania_PayrollCompleted on the synchronization context
        ''' that was current when this method was called.
        ''' </summary>
        Public Overloads Sub Galrania_PayrollAsync(ByVal FirmaID As String, ByVal VN As String, ByVal Nalog As String, ByVal DatNalog As Date, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginGalrania_PayrollDelegate Is Nothing) Then
                Me.onBeginGalrania_PayrollDelegate = AddressOf Me.OnBeginGalrania_Payroll
            End If
            If (Me.onEndGalrania_PayrollDelegate Is Nothing) Then
                Me.onEndGalrania_PayrollDelegate = AddressOf Me.OnEndGalrania_Payroll
            End If
            If (Me.onGalrania_PayrollCompletedDelegate Is Nothing) Then
                Me.onGalrania_PayrollCompletedDelegate = AddressOf Me.OnGalrania_PayrollCompleted
            End If
            ' Places DatNalog at index 3 as a boxed Date, matching the conversion in
            ' OnBeginGalrania_Payroll.
            MyBase.InvokeAsync(Me.onBeginGalrania_PayrollDelegate, New Object() {FirmaID, VN, Nalog, DatNalog, sMessage}, Me.onEndGalrania_PayrollDelegate, Me.onGalrania_PayrollCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' IsKupac is a Short, not a Boolean, so the service receives whatever numeric value the
        ''' caller passes. NaDan is a single Date, and the DataSet comes back together with
        ''' sMessage.
        ''' </summary>
        Public Function Kamate_PopulateGRID(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal IsKupac As Short, ByRef sMessage As String) As System.Data.DataSet Implements ICloudGK.Kamate_PopulateGRID
            Return MyBase.Channel.Kamate_PopulateGRID(FirmaID, Partner, NaDan, IsKupac, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. The DataSet and sMessage are both read through
        ''' EndKamate_PopulateGRID.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKamate_PopulateGRID(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal IsKupac As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginKamate_PopulateGRID
            Return MyBase.Channel.BeginKamate_PopulateGRID(FirmaID, Partner, NaDan, IsKupac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is written on return together with the returned DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKamate_PopulateGRID(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudGK.EndKamate_PopulateGRID
            Return MyBase.Channel.EndKamate_PopulateGRID(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 1 holds Partner and index 3 holds IsKupac, as built by Kamate_PopulateGRIDAsync.
        ''' </summary>
        Private Function OnBeginKamate_PopulateGRID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Partner As String = CType(inValues(1),String)
            Dim NaDan As Date = CType(inValues(2),Date)
            ' CType converts the boxed element back into the Short the contract expects.
            Dim IsKupac As Short = CType(inValues(3),Short)
            Dim sMessage As String = CType(inValues(4),String)
            Return Me.BeginKamate_PopulateGRID(FirmaID, Partner, NaDan, IsKupac, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage at index 0 and the DataSet at index 1 form the Results seen by
        ''' Kamate_PopulateGRIDCompletedEventArgs.
        ''' </summary>
        Private Function OnEndKamate_PopulateGRID(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndKamate_PopulateGRID(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        Private Sub OnKamate_PopulateGRIDCompleted(ByVal state As Object)
            ' Raises the event only when a subscriber exists.
            If (Not (Me.Kamate_PopulateGRIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudGK.ICloudGK).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kamate_PopulateGRIDCompleted(Me, New Kamate_PopulateGRIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Kamate_PopulateGRIDAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal IsKupac As Short, ByVal sMessage As String)
            Me.Kamate_PopulateGRIDAsync(FirmaID, Partner, NaDan, IsKupac, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are created once and reused for the lifetime of this client instance.
        ''' </summary>
        Public Overloads Sub Kamate_PopulateGRIDAsync(ByVal FirmaID As String, ByVal Partner As String, ByVal NaDan As Date, ByVal IsKupac As Short, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginKamate_PopulateGRIDDelegate Is Nothing) Then
                Me.onBeginKamate_PopulateGRIDDelegate = AddressOf Me.OnBeginKamate_PopulateGRID
            End If
            If (Me.onEndKamate_PopulateGRIDDelegate Is Nothing) Then
                Me.onEndKamate_PopulateGRIDDelegate = AddressOf Me.OnEndKamate_PopulateGRID
            End If
            If (Me.onKamate_PopulateGRIDCompletedDelegate Is Nothing) Then
                Me.onKamate_PopulateGRIDCompletedDelegate = AddressOf Me.OnKamate_PopulateGRIDCompleted
            End If
            ' The array order FirmaID, Partner, NaDan, IsKupac, sMessage must match the indexes
            ' read in OnBeginKamate_PopulateGRID.
            MyBase.InvokeAsync(Me.onBeginKamate_PopulateGRIDDelegate, New Object() {FirmaID, Partner, NaDan, IsKupac, sMessage}, Me.onEndKamate_PopulateGRIDDelegate, Me.onKamate_PopulateGRIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The whole DataSet is serialized into the request, so its size sets the message size, and
        ''' the binding's size limits apply to it. The service's reply is a String.
        ''' </summary>
        Public Function GKNalozi_ImportXLSX(ByVal FirmaID As String, ByVal DS As System.Data.DataSet) As String Implements ICloudGK.GKNalozi_ImportXLSX
            Return MyBase.Channel.GKNalozi_ImportXLSX(FirmaID, DS)
        End Function
        
        ''' <summary>
        ''' Starts the import without blocking. The callback must call EndGKNalozi_ImportXLSX to get
        ''' the reply or the fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginGKNalozi_ImportXLSX(ByVal FirmaID As String, ByVal DS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudGK.BeginGKNalozi_ImportXLSX
            Return MyBase.Channel.BeginGKNalozi_ImportXLSX(FirmaID, DS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the service's string reply for the import started by BeginGKNalozi_ImportXLSX
        ''' and throws any fault the service raised.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndGKNalozi_ImportXLSX(ByVal result As System.IAsyncResult) As String Implements ICloudGK.EndGKNalozi_ImportXLSX
            Return MyBase.Channel.EndGKNalozi_ImportXLSX(result)
        End Function
        
    End Class
    
End Namespace
