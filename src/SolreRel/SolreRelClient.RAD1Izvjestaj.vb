Imports System.ServiceModel

Namespace SolreRel
Partial Public Class SolreRelClient
    Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
    Implements LineWin.SolreRel.ISolreRel
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_Verificiraj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Godina">System.Int32</param>''' <param name="Mjesec">System.Int32</param>''' <param name="Dio">System.Int32</param>''' <param name="PlacePravo">System.Int16</param>''' <param name="NizID">System.String</param>
    Public Overloads Sub Evidencija_VerificirajAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal PlacePravo As Short, ByVal NizID As String)
        ' Passing Nothing as userState means the completed event args carry no state that tells
        ' this call apart from other calls running at the same time.
        Me.Evidencija_VerificirajAsync(FirmaID, Godina, Mjesec, Dio, PlacePravo, NizID, CType(Nothing,Object))
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_Verificiraj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Godina">System.Int32</param>''' <param name="Mjesec">System.Int32</param>''' <param name="Dio">System.Int32</param>''' <param name="PlacePravo">System.Int16</param>''' <param name="NizID">System.String</param>''' <param name="userState">User-supplied state object.</param>
    Public Overloads Sub Evidencija_VerificirajAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Mjesec As Integer, ByVal Dio As Integer, ByVal PlacePravo As Short, ByVal NizID As String, ByVal userState As Object)
        ' The delegates are created on the first call and then cached on this client instance, so
        ' later calls reuse them. The check is not synchronised; two threads making the first call
        ' together may each assign a delegate, but both point to the same method.
        If (Me.onBeginEvidencija_VerificirajDelegate Is Nothing) Then
            Me.onBeginEvidencija_VerificirajDelegate = AddressOf Me.OnBeginEvidencija_Verificiraj
        End If
        If (Me.onEndEvidencija_VerificirajDelegate Is Nothing) Then
            Me.onEndEvidencija_VerificirajDelegate = AddressOf Me.OnEndEvidencija_Verificiraj
        End If
        If (Me.onEvidencija_VerificirajCompletedDelegate Is Nothing) Then
            Me.onEvidencija_VerificirajCompletedDelegate = AddressOf Me.OnEvidencija_VerificirajCompleted
        End If
        ' The array holds six values in the order FirmaID, Godina, Mjesec, Dio, PlacePravo, NizID.
        ' The begin delegate set above must unpack them at the same indexes 0 to 5.
        Me.InvokeAsync(Me.onBeginEvidencija_VerificirajDelegate, New Object() {FirmaID, Godina, Mjesec, Dio, PlacePravo, NizID}, Me.onEndEvidencija_VerificirajDelegate, Me.onEvidencija_VerificirajCompletedDelegate, userState)
    End Sub
    
    Public Function Evidencija_PopulatePeriod_Za_Obracun(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.Evidencija_PopulatePeriod_Za_Obracun
        ' This synchronous form blocks the calling thread until the service replies or the binding
        ' times out. sMessage is overwritten with the message returned by the service.
        Return MyBase.Channel.Evidencija_PopulatePeriod_Za_Obracun(FirmaID, Jezik, sMessage)
    End Function
    
    ''' <summary>
    ''' EditorBrowsableState.Advanced hides the Begin and End pair from IntelliSense by default, but
    ''' they remain callable. Each Begin must be matched by one End call with the returned
    ''' IAsyncResult to collect the DataSet and sMessage.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginEvidencija_PopulatePeriod_Za_Obracun(ByVal FirmaID As String, ByVal Jezik As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginEvidencija_PopulatePeriod_Za_Obracun
        ' The ByRef sMessage is sent with the request. The service's returned message is only
        ' available from EndEvidencija_PopulatePeriod_Za_Obracun.
        Return MyBase.Channel.BeginEvidencija_PopulatePeriod_Za_Obracun(FirmaID, Jezik, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndEvidencija_PopulatePeriod_Za_Obracun(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndEvidencija_PopulatePeriod_Za_Obracun
        ' result must be the IAsyncResult returned by the matching Begin call on this same client.
        Return MyBase.Channel.EndEvidencija_PopulatePeriod_Za_Obracun(sMessage, result)
    End Function
    
    Private Function OnBeginEvidencija_PopulatePeriod_Za_Obracun(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Indexes 0 to 2 follow the array order built in
        ' Evidencija_PopulatePeriod_Za_ObracunAsync: FirmaID, Jezik, sMessage.
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Jezik As String = CType(inValues(1),String)
        ' This sMessage is sent to the service as input. Anything the Begin call writes back into
        ' this local is discarded. The message returned by the service reaches the caller only
        ' through End and the completed event.
        Dim sMessage As String = CType(inValues(2),String)
        Return Me.BeginEvidencija_PopulatePeriod_Za_Obracun(FirmaID, Jezik, sMessage, callback, asyncState)
    End Function
    
    Private Function OnEndEvidencija_PopulatePeriod_Za_Obracun(ByVal result As System.IAsyncResult) As Object()
        ' GetDefaultValueForInitialization gives the default for String, which is Nothing. It is
        ' only a placeholder that EndEvidencija_PopulatePeriod_Za_Obracun overwrites through its
        ' ByRef parameter.
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndEvidencija_PopulatePeriod_Za_Obracun(sMessage, result)
        ' The order {sMessage, retVal} is what reaches the completed event args as e.Results. The
        ' ByRef output goes first and the return value last. Reordering these, or adding another
        ' ByRef parameter to the operation, shifts every index those args read.
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnEvidencija_PopulatePeriod_Za_ObracunCompleted(ByVal state As Object)
        ' When no handler is attached, the result is dropped, including any error in e.Error. A
        ' failed call then goes unnoticed, so attach the handler before calling the Async method.
        If (Not (Me.Evidencija_PopulatePeriod_Za_ObracunCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            ' Service faults and communication errors are not thrown on this path. They travel in
            ' e.Error together with the Cancelled flag and the caller's userState.
            RaiseEvent Evidencija_PopulatePeriod_Za_ObracunCompleted(Me, New Evidencija_PopulatePeriod_Za_ObracunCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_PopulatePeriod_Za_Obracun.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Jezik">System.String</param>''' <param name="sMessage">System.String</param>
    Public Overloads Sub Evidencija_PopulatePeriod_Za_ObracunAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String)
        ' sMessage is taken ByVal here, so a caller of the Async form cannot read the returned
        ' message from its own variable. It has to read it from the completed event args instead.
        Me.Evidencija_PopulatePeriod_Za_ObracunAsync(FirmaID, Jezik, sMessage, CType(Nothing,Object))
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_PopulatePeriod_Za_Obracun.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Jezik">System.String</param>''' <param name="sMessage">System.String</param>''' <param name="userState">User-supplied state object.</param>
    Public Overloads Sub Evidencija_PopulatePeriod_Za_ObracunAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginEvidencija_PopulatePeriod_Za_ObracunDelegate Is Nothing) Then
            Me.onBeginEvidencija_PopulatePeriod_Za_ObracunDelegate = AddressOf Me.OnBeginEvidencija_PopulatePeriod_Za_Obracun
        End If
        If (Me.onEndEvidencija_PopulatePeriod_Za_ObracunDelegate Is Nothing) Then
            Me.onEndEvidencija_PopulatePeriod_Za_ObracunDelegate = AddressOf Me.OnEndEvidencija_PopulatePeriod_Za_Obracun
        End If
        If (Me.onEvidencija_PopulatePeriod_Za_ObracunCompletedDelegate Is Nothing) Then
            Me.onEvidencija_PopulatePeriod_Za_ObracunCompletedDelegate = AddressOf Me.OnEvidencija_PopulatePeriod_Za_ObracunCompleted
        End If
        ' InvokeAsync captures the synchronization context of the calling thread. When started
        ' from a Windows Forms UI thread, the completed event is raised back on that thread, so
        ' handlers can update controls without marshalling. The array order must match the indexes
        ' read in OnBeginEvidencija_PopulatePeriod_Za_Obracun.
        Me.InvokeAsync(Me.onBeginEvidencija_PopulatePeriod_Za_ObracunDelegate, New Object() {FirmaID, Jezik, sMessage}, Me.onEndEvidencija_PopulatePeriod_Za_ObracunDelegate, Me.onEvidencija_PopulatePeriod_Za_ObracunCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Godina, Mjesec and Dio are Short here, while the verification call takes them as Integer.
    ''' Values must fit in -32768 to 32767, which covers four-digit years and months 1 to 12.
    ''' </summary>
    Public Function Evidencija_Plate_Kreiraj_ProvjeraPodataka(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByRef sMessage As String) As String Implements LineWin.SolreRel.ISolreRel.Evidencija_Plate_Kreiraj_ProvjeraPodataka
        Return MyBase.Channel.Evidencija_Plate_Kreiraj_ProvjeraPodataka(FirmaID, Jezik, Godina, Mjesec, Dio, sMessage)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginEvidencija_Plate_Kreiraj_ProvjeraPodataka(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginEvidencija_Plate_Kreiraj_ProvjeraPodataka
        ' The sMessage passed to Begin is sent as input. The returned message comes back only
        ' through EndEvidencija_Plate_Kreiraj_ProvjeraPodataka.
        Return MyBase.Channel.BeginEvidencija_Plate_Kreiraj_ProvjeraPodataka(FirmaID, Jezik, Godina, Mjesec, Dio, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndEvidencija_Plate_Kreiraj_ProvjeraPodataka(ByRef sMessage As String, ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndEvidencija_Plate_Kreiraj_ProvjeraPodataka
        Return MyBase.Channel.EndEvidencija_Plate_Kreiraj_ProvjeraPodataka(sMessage, result)
    End Function
    
    Private Function OnBeginEvidencija_Plate_Kreiraj_ProvjeraPodataka(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Jezik As String = CType(inValues(1),String)
        Dim Godina As Short = CType(inValues(2),Short)
        Dim Mjesec As Short = CType(inValues(3),Short)
        Dim Dio As Short = CType(inValues(4),Short)
        Dim sMessage As String = CType(inValues(5),String)
        ' Index 5 is sMessage. The casts expect the boxed values produced by
        ' Evidencija_Plate_Kreiraj_ProvjeraPodatakaAsync, so the order there and the indexes here
        ' must change together.
        Return Me.BeginEvidencija_Plate_Kreiraj_ProvjeraPodataka(FirmaID, Jezik, Godina, Mjesec, Dio, sMessage, callback, asyncState)
    End Function
    
    Private Function OnEndEvidencija_Plate_Kreiraj_ProvjeraPodataka(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        ' The service's string result and its message are separate values. The result array keeps
        ' them at indexes 1 and 0 respectively.
        Dim retVal As String = Me.EndEvidencija_Plate_Kreiraj_ProvjeraPodataka(sMessage, result)
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnEvidencija_Plate_Kreiraj_ProvjeraPodatakaCompleted(ByVal state As Object)
        If (Not (Me.Evidencija_Plate_Kreiraj_ProvjeraPodatakaCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            ' As with the other operations, errors from the service arrive in e.Error rather than
            ' being thrown.
            RaiseEvent Evidencija_Plate_Kreiraj_ProvjeraPodatakaCompleted(Me, New Evidencija_Plate_Kreiraj_ProvjeraPodatakaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_Plate_Kreiraj_ProvjeraPodataka.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Jezik">System.String</param>''' <param name="Godina">System.Int16</param>''' <param name="Mjesec">System.Int16</param>''' <param name="Dio">System.Int16</param>''' <param name="sMessage">System.String</param>
    Public Overloads Sub Evidencija_Plate_Kreiraj_ProvjeraPodatakaAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal sMessage As String)
        ' userState is Nothing, so concurrent calls of this operation cannot be told apart in the
        ' completed handler.
        Me.Evidencija_Plate_Kreiraj_ProvjeraPodatakaAsync(FirmaID, Jezik, Godina, Mjesec, Dio, sMessage, CType(Nothing,Object))
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_Plate_Kreiraj_ProvjeraPodataka.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Jezik">System.String</param>''' <param name="Godina">System.Int16</param>''' <param name="Mjesec">System.Int16</param>''' <param name="Dio">System.Int16</param>''' <param name="sMessage">System.String</param>''' <param name="userState">User-supplied state object.</param>
    Public Overloads Sub Evidencija_Plate_Kreiraj_ProvjeraPodatakaAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate Is Nothing) Then
            Me.onBeginEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate = AddressOf Me.OnBeginEvidencija_Plate_Kreiraj_ProvjeraPodataka
        End If
        If (Me.onEndEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate Is Nothing) Then
            Me.onEndEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate = AddressOf Me.OnEndEvidencija_Plate_Kreiraj_ProvjeraPodataka
        End If
        If (Me.onEvidencija_Plate_Kreiraj_ProvjeraPodatakaCompletedDelegate Is Nothing) Then
            Me.onEvidencija_Plate_Kreiraj_ProvjeraPodatakaCompletedDelegate = AddressOf Me.OnEvidencija_Plate_Kreiraj_ProvjeraPodatakaCompleted
        End If
        ' Godina, Mjesec and Dio are boxed as Short in this order.
        ' OnBeginEvidencija_Plate_Kreiraj_ProvjeraPodataka reads them back at indexes 2, 3 and 4,
        ' and sMessage at 5.
        Me.InvokeAsync(Me.onBeginEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate, New Object() {FirmaID, Jezik, Godina, Mjesec, Dio, sMessage}, Me.onEndEvidencija_Plate_Kreiraj_ProvjeraPodatakaDelegate, Me.onEvidencija_Plate_Kreiraj_ProvjeraPodatakaCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike Evidencija_Plate_Kreiraj_ProvjeraPodataka, this call has no sMessage parameter, so
    ''' every outcome comes back only in the returned string.
    ''' </summary>
    Public Function Evidencija_Plate_Kreiraj(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Entitet As Short) As String Implements LineWin.SolreRel.ISolreRel.Evidencija_Plate_Kreiraj
        Return MyBase.Channel.Evidencija_Plate_Kreiraj(FirmaID, Jezik, Godina, Mjesec, Dio, Entitet)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginEvidencija_Plate_Kreiraj(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Entitet As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginEvidencija_Plate_Kreiraj
        Return MyBase.Channel.BeginEvidencija_Plate_Kreiraj(FirmaID, Jezik, Godina, Mjesec, Dio, Entitet, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndEvidencija_Plate_Kreiraj(ByVal result As System.IAsyncResult) As String Implements LineWin.SolreRel.ISolreRel.EndEvidencija_Plate_Kreiraj
        ' This operation has no ByRef parameter, so End takes only the IAsyncResult.
        Return MyBase.Channel.EndEvidencija_Plate_Kreiraj(result)
    End Function
    
    Private Function OnBeginEvidencija_Plate_Kreiraj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Jezik As String = CType(inValues(1),String)
        Dim Godina As Short = CType(inValues(2),Short)
        Dim Mjesec As Short = CType(inValues(3),Short)
        Dim Dio As Short = CType(inValues(4),Short)
        ' Entitet is the sixth value, at index 5. It occupies the slot where the check call
        ' carries sMessage, so the two array layouts are not interchangeable.
        Dim Entitet As Short = CType(inValues(5),Short)
        Return Me.BeginEvidencija_Plate_Kreiraj(FirmaID, Jezik, Godina, Mjesec, Dio, Entitet, callback, asyncState)
    End Function
    
    Private Function OnEndEvidencija_Plate_Kreiraj(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As String = Me.EndEvidencija_Plate_Kreiraj(result)
        ' With no ByRef parameter, the result array holds only the return value, at index 0.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnEvidencija_Plate_KreirajCompleted(ByVal state As Object)
        ' With no handler attached, the created result and any error are discarded.
        If (Not (Me.Evidencija_Plate_KreirajCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent Evidencija_Plate_KreirajCompleted(Me, New Evidencija_Plate_KreirajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_Plate_Kreiraj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Jezik">System.String</param>''' <param name="Godina">System.Int16</param>''' <param name="Mjesec">System.Int16</param>''' <param name="Dio">System.Int16</param>''' <param name="Entitet">System.Int16</param>
    Public Overloads Sub Evidencija_Plate_KreirajAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Entitet As Short)
        ' userState is Nothing, so the completed handler gets no state to identify this call.
        Me.Evidencija_Plate_KreirajAsync(FirmaID, Jezik, Godina, Mjesec, Dio, Entitet, CType(Nothing,Object))
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to Evidencija_Plate_Kreiraj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Jezik">System.String</param>''' <param name="Godina">System.Int16</param>''' <param name="Mjesec">System.Int16</param>''' <param name="Dio">System.Int16</param>''' <param name="Entitet">System.Int16</param>''' <param name="userState">User-supplied state object.</param>
    Public Overloads Sub Evidencija_Plate_KreirajAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal Godina As Short, ByVal Mjesec As Short, ByVal Dio As Short, ByVal Entitet As Short, ByVal userState As Object)
        If (Me.onBeginEvidencija_Plate_KreirajDelegate Is Nothing) Then
            Me.onBeginEvidencija_Plate_KreirajDelegate = AddressOf Me.OnBeginEvidencija_Plate_Kreiraj
        End If
        If (Me.onEndEvidencija_Plate_KreirajDelegate Is Nothing) Then
            Me.onEndEvidencija_Plate_KreirajDelegate = AddressOf Me.OnEndEvidencija_Plate_Kreiraj
        End If
        If (Me.onEvidencija_Plate_KreirajCompletedDelegate Is Nothing) Then
            Me.onEvidencija_Plate_KreirajCompletedDelegate = AddressOf Me.OnEvidencija_Plate_KreirajCompleted
        End If
        ' The array order FirmaID, Jezik, Godina, Mjesec, Dio, Entitet must match the indexes in
        ' OnBeginEvidencija_Plate_Kreiraj.
        Me.InvokeAsync(Me.onBeginEvidencija_Plate_KreirajDelegate, New Object() {FirmaID, Jezik, Godina, Mjesec, Dio, Entitet}, Me.onEndEvidencija_Plate_KreirajDelegate, Me.onEvidencija_Plate_KreirajCompletedDelegate, userState)
    End Sub
    
    Public Function RAD1_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.RAD1_Izvjestaj
        ' Zbiro is a Short here, while RAD1G_Izvjestaj takes Zbirno as a Boolean. A caller
        ' switching between the monthly and annual reports has to convert between the two.
        Return MyBase.Channel.RAD1_Izvjestaj(FirmaID, ZagID, Zbiro, sMessage)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRAD1_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginRAD1_Izvjestaj
        ' The sMessage given to Begin is sent as input. The service's message is read back only
        ' through EndRAD1_Izvjestaj.
        Return MyBase.Channel.BeginRAD1_Izvjestaj(FirmaID, ZagID, Zbiro, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRAD1_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndRAD1_Izvjestaj
        Return MyBase.Channel.EndRAD1_Izvjestaj(sMessage, result)
    End Function
    
    Private Function OnBeginRAD1_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        ' CType from Object to Integer follows Visual Basic conversion rules. A boxed Short or
        ' other numeric value at this index still unpacks, provided it fits the target type.
        Dim ZagID As Integer = CType(inValues(1),Integer)
        Dim Zbiro As Short = CType(inValues(2),Short)
        Dim sMessage As String = CType(inValues(3),String)
        Return Me.BeginRAD1_Izvjestaj(FirmaID, ZagID, Zbiro, sMessage, callback, asyncState)
    End Function
    
    Private Function OnEndRAD1_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndRAD1_Izvjestaj(sMessage, result)
        ' sMessage at index 0 and the DataSet at index 1, the same layout as the other
        ' message-returning calls.
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnRAD1_IzvjestajCompleted(ByVal state As Object)
        If (Not (Me.RAD1_IzvjestajCompletedEvent) Is Nothing) Then
            ' Errors from the report call arrive in e.Error. They are raised only if a handler is
            ' attached.
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent RAD1_IzvjestajCompleted(Me, New RAD1_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to RAD1_Izvjestaj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="ZagID">System.Int32</param>''' <param name="Zbiro">System.Int16</param>''' <param name="sMessage">System.String</param>
    Public Overloads Sub RAD1_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByVal sMessage As String)
        ' userState is Nothing, so the completed handler cannot tell this call apart from other
        ' concurrent report calls.
        Me.RAD1_IzvjestajAsync(FirmaID, ZagID, Zbiro, sMessage, CType(Nothing,Object))
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to RAD1_Izvjestaj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="ZagID">System.Int32</param>''' <param name="Zbiro">System.Int16</param>''' <param name="sMessage">System.String</param>''' <param name="userState">User-supplied state object.</param>
    Public Overloads Sub RAD1_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginRAD1_IzvjestajDelegate Is Nothing) Then
            Me.onBeginRAD1_IzvjestajDelegate = AddressOf Me.OnBeginRAD1_Izvjestaj
        End If
        If (Me.onEndRAD1_IzvjestajDelegate Is Nothing) Then
            Me.onEndRAD1_IzvjestajDelegate = AddressOf Me.OnEndRAD1_Izvjestaj
        End If
        If (Me.onRAD1_IzvjestajCompletedDelegate Is Nothing) Then
            Me.onRAD1_IzvjestajCompletedDelegate = AddressOf Me.OnRAD1_IzvjestajCompleted
        End If
        ' Array order FirmaID, ZagID, Zbiro, sMessage, matching indexes 0 to 3 in
        ' OnBeginRAD1_Izvjestaj.
        Me.InvokeAsync(Me.onBeginRAD1_IzvjestajDelegate, New Object() {FirmaID, ZagID, Zbiro, sMessage}, Me.onEndRAD1_IzvjestajDelegate, Me.onRAD1_IzvjestajCompletedDelegate, userState)
    End Sub
    
    Public Function RAD1_2_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.RAD1_2_Izvjestaj
        ' This blocks until the service replies. sMessage is overwritten with the service's
        ' message.
        Return MyBase.Channel.RAD1_2_Izvjestaj(FirmaID, ZagID, Zbiro, sMessage)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRAD1_2_Izvjestaj(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginRAD1_2_Izvjestaj
        Return MyBase.Channel.BeginRAD1_2_Izvjestaj(FirmaID, ZagID, Zbiro, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRAD1_2_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndRAD1_2_Izvjestaj
        Return MyBase.Channel.EndRAD1_2_Izvjestaj(sMessage, result)
    End Function
    
    Private Function OnBeginRAD1_2_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim ZagID As Integer = CType(inValues(1),Integer)
        Dim Zbiro As Short = CType(inValues(2),Short)
        ' Index 3 is sMessage, sent as input. Any value the Begin call writes back into this local
        ' is discarded.
        Dim sMessage As String = CType(inValues(3),String)
        Return Me.BeginRAD1_2_Izvjestaj(FirmaID, ZagID, Zbiro, sMessage, callback, asyncState)
    End Function
    
    Private Function OnEndRAD1_2_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndRAD1_2_Izvjestaj(sMessage, result)
        ' Same layout as the other report calls: sMessage first, then the DataSet.
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnRAD1_2_IzvjestajCompleted(ByVal state As Object)
        If (Not (Me.RAD1_2_IzvjestajCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent RAD1_2_IzvjestajCompleted(Me, New RAD1_2_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to RAD1_2_Izvjestaj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="ZagID">System.Int32</param>''' <param name="Zbiro">System.Int16</param>''' <param name="sMessage">System.String</param>
    Public Overloads Sub RAD1_2_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByVal sMessage As String)
        ' userState is Nothing, so the completed handler receives no state for this call.
        Me.RAD1_2_IzvjestajAsync(FirmaID, ZagID, Zbiro, sMessage, CType(Nothing,Object))
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to RAD1_2_Izvjestaj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="ZagID">System.Int32</param>''' <param name="Zbiro">System.Int16</param>''' <param name="sMessage">System.String</param>''' <param name="userState">User-supplied state object.</param>
    Public Overloads Sub RAD1_2_IzvjestajAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Zbiro As Short, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginRAD1_2_IzvjestajDelegate Is Nothing) Then
            Me.onBeginRAD1_2_IzvjestajDelegate = AddressOf Me.OnBeginRAD1_2_Izvjestaj
        End If
        If (Me.onEndRAD1_2_IzvjestajDelegate Is Nothing) Then
            Me.onEndRAD1_2_IzvjestajDelegate = AddressOf Me.OnEndRAD1_2_Izvjestaj
        End If
        If (Me.onRAD1_2_IzvjestajCompletedDelegate Is Nothing) Then
            Me.onRAD1_2_IzvjestajCompletedDelegate = AddressOf Me.OnRAD1_2_IzvjestajCompleted
        End If
        ' Array order FirmaID, ZagID, Zbiro, sMessage, matching indexes 0 to 3 in
        ' OnBeginRAD1_2_Izvjestaj.
        Me.InvokeAsync(Me.onBeginRAD1_2_IzvjestajDelegate, New Object() {FirmaID, ZagID, Zbiro, sMessage}, Me.onEndRAD1_2_IzvjestajDelegate, Me.onRAD1_2_IzvjestajCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Godina is an Integer here and Zbirno a Boolean, unlike the Short Zbiro of the monthly
    ''' reports.
    ''' </summary>
    Public Function RAD1G_Izvjestaj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal Zbirno As Boolean, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.RAD1G_Izvjestaj
        Return MyBase.Channel.RAD1G_Izvjestaj(FirmaID, Godina, Jezik, Zbirno, sMessage)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginRAD1G_Izvjestaj(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal Zbirno As Boolean, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginRAD1G_Izvjestaj
        Return MyBase.Channel.BeginRAD1G_Izvjestaj(FirmaID, Godina, Jezik, Zbirno, sMessage, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndRAD1G_Izvjestaj(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndRAD1G_Izvjestaj
        Return MyBase.Channel.EndRAD1G_Izvjestaj(sMessage, result)
    End Function
    
    Private Function OnBeginRAD1G_Izvjestaj(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Godina As Integer = CType(inValues(1),Integer)
        Dim Jezik As String = CType(inValues(2),String)
        Dim Zbirno As Boolean = CType(inValues(3),Boolean)
        ' sMessage sits at index 4 here, not 3, because this operation carries the extra Jezik and
        ' Godina values.
        Dim sMessage As String = CType(inValues(4),String)
        Return Me.BeginRAD1G_Izvjestaj(FirmaID, Godina, Jezik, Zbirno, sMessage, callback, asyncState)
    End Function
    
    Private Function OnEndRAD1G_Izvjestaj(ByVal result As System.IAsyncResult) As Object()
        Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
        Dim retVal As System.Data.DataSet = Me.EndRAD1G_Izvjestaj(sMessage, result)
        ' sMessage at index 0, the DataSet at index 1.
        Return New Object() {sMessage, retVal}
    End Function
    
    Private Sub OnRAD1G_IzvjestajCompleted(ByVal state As Object)
        If (Not (Me.RAD1G_IzvjestajCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            RaiseEvent RAD1G_IzvjestajCompleted(Me, New RAD1G_IzvjestajCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to RAD1G_Izvjestaj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Godina">System.Int32</param>''' <param name="Jezik">System.String</param>''' <param name="Zbirno">System.Boolean</param>''' <param name="sMessage">System.String</param>
    Public Overloads Sub RAD1G_IzvjestajAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal Zbirno As Boolean, ByVal sMessage As String)
        ' userState is Nothing, so the completed handler receives no state to identify the call.
        Me.RAD1G_IzvjestajAsync(FirmaID, Godina, Jezik, Zbirno, sMessage, CType(Nothing,Object))
    End Sub
    
    '''<summary>
    '''Begins an asynchronous call to RAD1G_Izvjestaj.
    '''</summary>
    '''<remarks>
    '''This method does not block the calling thread.
    '''<para>
    '''The user can receive the results asynchronously by handling the completion event or passing
    '''the result method to the corresponding <c>End</c> method.
    '''</para>
    '''</remarks>
    ''' <param name="FirmaID">System.String</param>''' <param name="Godina">System.Int32</param>''' <param name="Jezik">System.String</param>''' <param name="Zbirno">System.Boolean</param>''' <param name="sMessage">System.String</param>''' <param name="userState">User-supplied state object.</param>
    Public Overloads Sub RAD1G_IzvjestajAsync(ByVal FirmaID As String, ByVal Godina As Integer, ByVal Jezik As String, ByVal Zbirno As Boolean, ByVal sMessage As String, ByVal userState As Object)
        If (Me.onBeginRAD1G_IzvjestajDelegate Is Nothing) Then
            Me.onBeginRAD1G_IzvjestajDelegate = AddressOf Me.OnBeginRAD1G_Izvjestaj
        End If
        If (Me.onEndRAD1G_IzvjestajDelegate Is Nothing) Then
            Me.onEndRAD1G_IzvjestajDelegate = AddressOf Me.OnEndRAD1G_Izvjestaj
        End If
        If (Me.onRAD1G_IzvjestajCompletedDelegate Is Nothing) Then
            Me.onRAD1G_IzvjestajCompletedDelegate = AddressOf Me.OnRAD1G_IzvjestajCompleted
        End If
        ' Array order FirmaID, Godina, Jezik, Zbirno, sMessage, matching indexes 0 to 4 in
        ' OnBeginRAD1G_Izvjestaj.
        Me.InvokeAsync(Me.onBeginRAD1G_IzvjestajDelegate, New Object() {FirmaID, Godina, Jezik, Zbirno, sMessage}, Me.onEndRAD1G_IzvjestajDelegate, Me.onRAD1G_IzvjestajCompletedDelegate, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the report calls, this one passes no sMessage. The only result is the returned
    ''' DataSet.
    ''' </summary>
    Public Function VOL_PopulateGridZag(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.VOL_PopulateGridZag
        Return MyBase.Channel.VOL_PopulateGridZag(FirmaID, Jezik)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function BeginVOL_PopulateGridZag(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginVOL_PopulateGridZag
        Return MyBase.Channel.BeginVOL_PopulateGridZag(FirmaID, Jezik, callback, asyncState)
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function EndVOL_PopulateGridZag(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndVOL_PopulateGridZag
        Return MyBase.Channel.EndVOL_PopulateGridZag(result)
    End Function
    
    Private Function OnBeginVOL_PopulateGridZag(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Dim FirmaID As String = CType(inValues(0),String)
        Dim Jezik As String = CType(inValues(1),String)
        ' Only FirmaID and Jezik are unpacked, so any array built for this delegate must hold
        ' exactly these two values at indexes 0 and 1.
        Return Me.BeginVOL_PopulateGridZag(FirmaID, Jezik, callback, asyncState)
    End Function
    
    Private Function OnEndVOL_PopulateGridZag(ByVal result As System.IAsyncResult) As Object()
        Dim retVal As System.Data.DataSet = Me.EndVOL_PopulateGridZag(result)
        ' With no ByRef parameter, the DataSet is the only element, at index 0.
        Return New Object() {retVal}
    End Function
    
    Private Sub OnVOL_PopulateGridZagCompleted(ByVal state As Object)
        If (Not (Me.VOL_PopulateGridZagCompletedEvent) Is Nothing) Then
            Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
            ' Raised only when a handler is attached. Otherwise the DataSet and any error are
            ' dropped.
            RaiseEvent VOL_PopulateGridZagCompleted(Me, New VOL_PopulateGridZagCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
        End If
    End Sub
    
End Class
End Namespace
