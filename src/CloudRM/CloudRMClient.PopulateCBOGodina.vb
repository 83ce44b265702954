' Client-side proxy members for a group of remote operations on the ICloudRM service contract,
' each offered in three shapes: a blocking call, a Begin/End pair and an event-based Async call.
' The blocking and Begin/End members forward straight to the WCF channel that ClientBase holds.
' The Async members hand ClientBase.InvokeAsync three delegates. The OnBegin method unpacks a
' positional object array and calls the Begin member, the OnEnd method calls the End member and
' wraps any return value in an object array, and the On...Completed method turns the outcome into
' a typed event. The argument order packed in each Async method must match the indexes read in its
' OnBegin partner.
Option Strict On
Option Explicit On


Namespace CloudRM
    
    Partial Public Class CloudRMClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM)
        Implements LineWin.CloudRM.ICloudRM
        
        ''' <summary>
        ''' Called by InvokeAsync with the array that DeleteStaAsync built, where index 0 is
        ''' FirmaID, 1 is Niz and 2 is xTip. Option Strict is on, so each Object element is
        ''' converted back explicitly with CType. The xTip element was boxed as a Short, so
        ''' converting it is a plain unbox.
        ''' </summary>
        Private Function OnBeginDeleteSta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Niz As String = CType(inValues(1),String)
            Dim xTip As Short = CType(inValues(2),Short)
            ' The callback and asyncState come from InvokeAsync and are passed through unchanged.
            ' When the channel call finishes, they are what lead InvokeAsync on to OnEndDeleteSta.
            Return Me.BeginDeleteSta(FirmaID, Niz, xTip, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DeleteSta has no return value, so the result array is Nothing and the completed event
        ''' carries no result. If EndDeleteSta throws, InvokeAsync records that exception as the
        ''' event's Error instead.
        ''' </summary>
        Private Function OnEndDeleteSta(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteSta(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Run through the completion callback of InvokeAsync. That callback posts it via the
        ''' AsyncOperation captured when the call started, so in a UI application handlers run on
        ''' the thread that called DeleteStaAsync.
        ''' </summary>
        Private Sub OnDeleteStaCompleted(ByVal state As Object)
            ' DeleteStaCompletedEvent is the backing field VB generates for the DeleteStaCompleted
            ' event. Testing it skips the cast and the allocation of event args when nobody has
            ' subscribed.
            If (Not (Me.DeleteStaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs is used because there is no result to hand on.
                ' Failures arrive here in e.Error rather than as thrown exceptions, so handlers
                ' must check e.Error before treating the delete as done.
                RaiseEvent DeleteStaCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteStaAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short)
            ' Convenience overload that passes a Nothing userState. With it, handlers cannot tell
            ' concurrent DeleteSta calls apart by e.UserState.
            Me.DeleteStaAsync(FirmaID, Niz, xTip, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteStaAsync(ByVal FirmaID As String, ByVal Niz As String, ByVal xTip As Short, ByVal userState As Object)
            ' The three delegates are created on first use and stored in fields. Later calls on
            ' the same client instance reuse them rather than building new ones each time.
            If (Me.onBeginDeleteStaDelegate Is Nothing) Then
                Me.onBeginDeleteStaDelegate = AddressOf Me.OnBeginDeleteSta
            End If
            If (Me.onEndDeleteStaDelegate Is Nothing) Then
                Me.onEndDeleteStaDelegate = AddressOf Me.OnEndDeleteSta
            End If
            If (Me.onDeleteStaCompletedDelegate Is Nothing) Then
                Me.onDeleteStaCompletedDelegate = AddressOf Me.OnDeleteStaCompleted
            End If
            ' Packs the arguments in the order OnBeginDeleteSta reads them: FirmaID, Niz, xTip.
            ' InvokeAsync returns at once, and the outcome is reported only through
            ' DeleteStaCompleted.
            MyBase.InvokeAsync(Me.onBeginDeleteStaDelegate, New Object() {FirmaID, Niz, xTip}, Me.onEndDeleteStaDelegate, Me.onDeleteStaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Sub DeleteStaPri(ByVal FirmaID As String, ByVal stavkaID As Integer) Implements LineWin.CloudRM.ICloudRM.DeleteStaPri
            ' Blocking call that holds the caller's thread until the service replies. Any
            ' communication error or service fault is thrown straight to the caller, whereas
            ' DeleteStaPriAsync reports it in e.Error.
            MyBase.Channel.DeleteStaPri(FirmaID, stavkaID)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDeleteStaPri(ByVal FirmaID As String, ByVal stavkaID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDeleteStaPri
            ' Begin half of the Begin/End pattern. The IAsyncResult returned here must later be
            ' passed to EndDeleteStaPri, which is where a failure of the call surfaces.
            Return MyBase.Channel.BeginDeleteStaPri(FirmaID, stavkaID, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Sub EndDeleteStaPri(ByVal result As System.IAsyncResult) Implements LineWin.CloudRM.ICloudRM.EndDeleteStaPri
            ' Waits for the operation started by BeginDeleteStaPri if it has not finished yet, and
            ' rethrows any failure of that call.
            MyBase.Channel.EndDeleteStaPri(result)
        End Sub
        
        ''' <summary>
        ''' Unpacks the two-element array built in DeleteStaPriAsync, with FirmaID at index 0 and
        ''' stavkaID at index 1, boxed as an Integer.
        ''' </summary>
        Private Function OnBeginDeleteStaPri(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim stavkaID As Integer = CType(inValues(1),Integer)
            Return Me.BeginDeleteStaPri(FirmaID, stavkaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' DeleteStaPri is also a void operation, so Nothing is returned as the result array and
        ''' OnDeleteStaPriCompleted ignores e.Results.
        ''' </summary>
        Private Function OnEndDeleteStaPri(ByVal result As System.IAsyncResult) As Object()
            Me.EndDeleteStaPri(result)
            Return Nothing
        End Function
        
        ''' <summary>
        ''' When DeleteStaPriCompleted has no subscriber, the outcome of the call, including any
        ''' error, is not reported anywhere.
        ''' </summary>
        Private Sub OnDeleteStaPriCompleted(ByVal state As Object)
            If (Not (Me.DeleteStaPriCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DeleteStaPriCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteStaPriAsync(ByVal FirmaID As String, ByVal stavkaID As Integer)
            ' Passes Nothing as userState, so every call made through this overload looks the same
            ' in the completed event.
            Me.DeleteStaPriAsync(FirmaID, stavkaID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteStaPriAsync(ByVal FirmaID As String, ByVal stavkaID As Integer, ByVal userState As Object)
            ' Each operation keeps its own trio of delegate fields, so DeleteStaPri and DeleteSta
            ' calls never share callbacks.
            If (Me.onBeginDeleteStaPriDelegate Is Nothing) Then
                Me.onBeginDeleteStaPriDelegate = AddressOf Me.OnBeginDeleteStaPri
            End If
            If (Me.onEndDeleteStaPriDelegate Is Nothing) Then
                Me.onEndDeleteStaPriDelegate = AddressOf Me.OnEndDeleteStaPri
            End If
            If (Me.onDeleteStaPriCompletedDelegate Is Nothing) Then
                Me.onDeleteStaPriCompletedDelegate = AddressOf Me.OnDeleteStaPriCompleted
            End If
            ' Two values are packed, matching the two indexes OnBeginDeleteStaPri reads. Adding a
            ' parameter means changing this array, that method and the Begin signature together.
            MyBase.InvokeAsync(Me.onBeginDeleteStaPriDelegate, New Object() {FirmaID, stavkaID}, Me.onEndDeleteStaPriDelegate, Me.onDeleteStaPriCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateCBOGodina
            ' Returns the DataSet the service sends for firmaID, Jezik and VD as received. Its
            ' tables and columns are set by the service, not by this client.
            Return MyBase.Channel.PopulateCBOGodina(firmaID, Jezik, VD)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodina(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateCBOGodina
            ' Starts the call without blocking. The DataSet is obtained only by passing the
            ' returned IAsyncResult to EndPopulateCBOGodina.
            Return MyBase.Channel.BeginPopulateCBOGodina(firmaID, Jezik, VD, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodina(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateCBOGodina
            ' Returns the DataSet from the matching BeginPopulateCBOGodina call, or throws the
            ' error that call met.
            Return MyBase.Channel.EndPopulateCBOGodina(result)
        End Function
        
        ''' <summary>
        ''' Reads three positions: firmaID at 0, Jezik at 1 and VD at 2, which was boxed as a Short
        ''' by PopulateCBOGodinaAsync.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodina(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim VD As Short = CType(inValues(2),Short)
            Return Me.BeginPopulateCBOGodina(firmaID, Jezik, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single DataSet in a one-element array, which InvokeAsync exposes as e.Results.
        ''' If EndPopulateCBOGodina throws, this array is never built and the error travels in
        ''' e.Error instead.
        ''' </summary>
        Private Function OnEndPopulateCBOGodina(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodina(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Unlike the delete operations, this builds a typed args class, so handlers receive the
        ''' returned data along with the error, the cancel flag and the user state.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaCompleted(Me, New PopulateCBOGodinaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaAsync(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short)
            ' Forwards with a Nothing userState.
            Me.PopulateCBOGodinaAsync(firmaID, Jezik, VD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaAsync(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal userState As Object)
            ' The delegates are cached lazily per client instance, exactly as for the other
            ' operations.
            If (Me.onBeginPopulateCBOGodinaDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaDelegate = AddressOf Me.OnBeginPopulateCBOGodina
            End If
            If (Me.onEndPopulateCBOGodinaDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaDelegate = AddressOf Me.OnEndPopulateCBOGodina
            End If
            If (Me.onPopulateCBOGodinaCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaCompleted
            End If
            ' The array order here (firmaID, Jezik, VD) must stay in step with the CType indexes
            ' in OnBeginPopulateCBOGodina.
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaDelegate, New Object() {firmaID, Jezik, VD}, Me.onEndPopulateCBOGodinaDelegate, Me.onPopulateCBOGodinaCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PopulateCBOGodinaSamoGodine(ByVal FirmaID As String, ByVal Jezik As String, ByVal VD As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateCBOGodinaSamoGodine
            ' A separate service operation that takes the same three values as PopulateCBOGodina.
            ' This client returns whatever DataSet that operation sends back.
            Return MyBase.Channel.PopulateCBOGodinaSamoGodine(FirmaID, Jezik, VD)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodinaSamoGodine(ByVal FirmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateCBOGodinaSamoGodine
            ' The returned IAsyncResult must be handed to EndPopulateCBOGodinaSamoGodine to
            ' collect the DataSet.
            Return MyBase.Channel.BeginPopulateCBOGodinaSamoGodine(FirmaID, Jezik, VD, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodinaSamoGodine(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateCBOGodinaSamoGodine
            Return MyBase.Channel.EndPopulateCBOGodinaSamoGodine(result)
        End Function
        
        ''' <summary>
        ''' Positions are FirmaID at 0, Jezik at 1 and VD at 2, the same layout as the
        ''' PopulateCBOGodina path.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodinaSamoGodine(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim VD As Short = CType(inValues(2),Short)
            Return Me.BeginPopulateCBOGodinaSamoGodine(FirmaID, Jezik, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The one-element array becomes e.Results for
        ''' PopulateCBOGodinaSamoGodineCompletedEventArgs. A thrown exception skips it and goes to
        ''' e.Error.
        ''' </summary>
        Private Function OnEndPopulateCBOGodinaSamoGodine(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodinaSamoGodine(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raised on the context captured by InvokeAsync, and skipped entirely when the event has
        ''' no handlers.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaSamoGodineCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaSamoGodineCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaSamoGodineCompleted(Me, New PopulateCBOGodinaSamoGodineCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaSamoGodineAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal VD As Short)
            Me.PopulateCBOGodinaSamoGodineAsync(FirmaID, Jezik, VD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaSamoGodineAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal userState As Object)
            ' The first call creates the three cached delegates, and later calls reuse them.
            If (Me.onBeginPopulateCBOGodinaSamoGodineDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaSamoGodineDelegate = AddressOf Me.OnBeginPopulateCBOGodinaSamoGodine
            End If
            If (Me.onEndPopulateCBOGodinaSamoGodineDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaSamoGodineDelegate = AddressOf Me.OnEndPopulateCBOGodinaSamoGodine
            End If
            If (Me.onPopulateCBOGodinaSamoGodineCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaSamoGodineCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaSamoGodineCompleted
            End If
            ' Packs FirmaID, Jezik and VD in the order OnBeginPopulateCBOGodinaSamoGodine unpacks
            ' them.
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaSamoGodineDelegate, New Object() {FirmaID, Jezik, VD}, Me.onEndPopulateCBOGodinaSamoGodineDelegate, Me.onPopulateCBOGodinaSamoGodineCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PopulateCBOGodinaInvPeriodicne(ByVal FirmaID As String, ByVal Jezik As String) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateCBOGodinaInvPeriodicne
            ' Takes no VD, so only two values travel on the async path for this operation.
            Return MyBase.Channel.PopulateCBOGodinaInvPeriodicne(FirmaID, Jezik)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodinaInvPeriodicne(ByVal FirmaID As String, ByVal Jezik As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateCBOGodinaInvPeriodicne
            ' The IAsyncResult must be passed to EndPopulateCBOGodinaInvPeriodicne to collect the
            ' result.
            Return MyBase.Channel.BeginPopulateCBOGodinaInvPeriodicne(FirmaID, Jezik, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodinaInvPeriodicne(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateCBOGodinaInvPeriodicne
            Return MyBase.Channel.EndPopulateCBOGodinaInvPeriodicne(result)
        End Function
        
        ''' <summary>
        ''' Only two positions are read here, FirmaID at 0 and Jezik at 1. Indexing a third would
        ''' fail, because PopulateCBOGodinaInvPeriodicneAsync builds a two-element array.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodinaInvPeriodicne(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Return Me.BeginPopulateCBOGodinaInvPeriodicne(FirmaID, Jezik, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The DataSet is wrapped as the sole element of e.Results.
        ''' </summary>
        Private Function OnEndPopulateCBOGodinaInvPeriodicne(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodinaInvPeriodicne(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Passes e.Results to PopulateCBOGodinaInvPeriodicneCompletedEventArgs, which gives
        ''' handlers access to the DataSet.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaInvPeriodicneCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaInvPeriodicneCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaInvPeriodicneCompleted(Me, New PopulateCBOGodinaInvPeriodicneCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaInvPeriodicneAsync(ByVal FirmaID As String, ByVal Jezik As String)
            ' Forwards with a Nothing userState.
            Me.PopulateCBOGodinaInvPeriodicneAsync(FirmaID, Jezik, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaInvPeriodicneAsync(ByVal FirmaID As String, ByVal Jezik As String, ByVal userState As Object)
            ' The delegates for this operation are created once and kept for reuse.
            If (Me.onBeginPopulateCBOGodinaInvPeriodicneDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaInvPeriodicneDelegate = AddressOf Me.OnBeginPopulateCBOGodinaInvPeriodicne
            End If
            If (Me.onEndPopulateCBOGodinaInvPeriodicneDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaInvPeriodicneDelegate = AddressOf Me.OnEndPopulateCBOGodinaInvPeriodicne
            End If
            If (Me.onPopulateCBOGodinaInvPeriodicneCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaInvPeriodicneCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaInvPeriodicneCompleted
            End If
            ' The two-value array here must match OnBeginPopulateCBOGodinaInvPeriodicne.
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaInvPeriodicneDelegate, New Object() {FirmaID, Jezik}, Me.onEndPopulateCBOGodinaInvPeriodicneDelegate, Me.onPopulateCBOGodinaInvPeriodicneCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function PopulateCBOGodinaLead(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.PopulateCBOGodinaLead
            ' Blocking variant that returns the service's DataSet for firmaID, Jezik and VD.
            Return MyBase.Channel.PopulateCBOGodinaLead(firmaID, Jezik, VD)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateCBOGodinaLead(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginPopulateCBOGodinaLead
            ' The IAsyncResult must be passed to EndPopulateCBOGodinaLead to obtain the DataSet.
            Return MyBase.Channel.BeginPopulateCBOGodinaLead(firmaID, Jezik, VD, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateCBOGodinaLead(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRM.ICloudRM.EndPopulateCBOGodinaLead
            Return MyBase.Channel.EndPopulateCBOGodinaLead(result)
        End Function
        
        ''' <summary>
        ''' Unpacks firmaID at 0, Jezik at 1 and VD at 2, the last as a boxed Short.
        ''' </summary>
        Private Function OnBeginPopulateCBOGodinaLead(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim firmaID As String = CType(inValues(0),String)
            Dim Jezik As String = CType(inValues(1),String)
            Dim VD As Short = CType(inValues(2),Short)
            Return Me.BeginPopulateCBOGodinaLead(firmaID, Jezik, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single DataSet becomes element 0 of e.Results.
        ''' </summary>
        Private Function OnEndPopulateCBOGodinaLead(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPopulateCBOGodinaLead(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The typed args carry the DataSet, the error, the cancel flag and the user state to
        ''' PopulateCBOGodinaLeadCompleted handlers.
        ''' </summary>
        Private Sub OnPopulateCBOGodinaLeadCompleted(ByVal state As Object)
            If (Not (Me.PopulateCBOGodinaLeadCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateCBOGodinaLeadCompleted(Me, New PopulateCBOGodinaLeadCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaLeadAsync(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short)
            ' Forwards with a Nothing userState.
            Me.PopulateCBOGodinaLeadAsync(firmaID, Jezik, VD, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PopulateCBOGodinaLeadAsync(ByVal firmaID As String, ByVal Jezik As String, ByVal VD As Short, ByVal userState As Object)
            ' The delegate fields for the Lead operation are created on first use.
            If (Me.onBeginPopulateCBOGodinaLeadDelegate Is Nothing) Then
                Me.onBeginPopulateCBOGodinaLeadDelegate = AddressOf Me.OnBeginPopulateCBOGodinaLead
            End If
            If (Me.onEndPopulateCBOGodinaLeadDelegate Is Nothing) Then
                Me.onEndPopulateCBOGodinaLeadDelegate = AddressOf Me.OnEndPopulateCBOGodinaLead
            End If
            If (Me.onPopulateCBOGodinaLeadCompletedDelegate Is Nothing) Then
                Me.onPopulateCBOGodinaLeadCompletedDelegate = AddressOf Me.OnPopulateCBOGodinaLeadCompleted
            End If
            ' The argument order (firmaID, Jezik, VD) must stay aligned with
            ' OnBeginPopulateCBOGodinaLead.
            MyBase.InvokeAsync(Me.onBeginPopulateCBOGodinaLeadDelegate, New Object() {firmaID, Jezik, VD}, Me.onEndPopulateCBOGodinaLeadDelegate, Me.onPopulateCBOGodinaLeadCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function DaLiKalkulacijaOveFaktureVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String) As Short Implements LineWin.CloudRM.ICloudRM.DaLiKalkulacijaOveFaktureVecPostoji
            ' Returns a Short whose meaning is decided by the service. The eight arguments are
            ' sent in the order the contract declares, and any fault is thrown to the caller.
            Return MyBase.Channel.DaLiKalkulacijaOveFaktureVecPostoji(FirmaID, Skladiste, idZagZbogModify, brojFakture, Dobavljac, godinaDokumenta, VD, brojKalk)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDaLiKalkulacijaOveFaktureVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDaLiKalkulacijaOveFaktureVecPostoji
            ' The longest Begin signature in this group: eight contract arguments followed by
            ' callback and asyncState.
            Return MyBase.Channel.BeginDaLiKalkulacijaOveFaktureVecPostoji(FirmaID, Skladiste, idZagZbogModify, brojFakture, Dobavljac, godinaDokumenta, VD, brojKalk, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDaLiKalkulacijaOveFaktureVecPostoji(ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudRM.ICloudRM.EndDaLiKalkulacijaOveFaktureVecPostoji
            ' Returns the Short from the matching Begin call, or rethrows its failure.
            Return MyBase.Channel.EndDaLiKalkulacijaOveFaktureVecPostoji(result)
        End Function
        
        ''' <summary>
        ''' Eight-element array read by position: 0 FirmaID, 1 Skladiste (Short), 2 idZagZbogModify
        ''' (Integer), 3 brojFakture, 4 Dobavljac, 5 godinaDokumenta (Short), 6 VD (Short), 7
        ''' brojKalk. Strings and numbers alternate, so a slip here or in the packing array shows up
        ''' at run time, not at compile time. It appears as an InvalidCastException or as a
        ''' converted numeric string.
        ''' </summary>
        Private Function OnBeginDaLiKalkulacijaOveFaktureVecPostoji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim idZagZbogModify As Integer = CType(inValues(2),Integer)
            Dim brojFakture As String = CType(inValues(3),String)
            Dim Dobavljac As String = CType(inValues(4),String)
            Dim godinaDokumenta As Short = CType(inValues(5),Short)
            Dim VD As Short = CType(inValues(6),Short)
            Dim brojKalk As String = CType(inValues(7),String)
            Return Me.BeginDaLiKalkulacijaOveFaktureVecPostoji(FirmaID, Skladiste, idZagZbogModify, brojFakture, Dobavljac, godinaDokumenta, VD, brojKalk, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The Short result is boxed into a one-element array and reaches handlers through
        ''' DaLiKalkulacijaOveFaktureVecPostojiCompletedEventArgs.
        ''' </summary>
        Private Function OnEndDaLiKalkulacijaOveFaktureVecPostoji(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Short = Me.EndDaLiKalkulacijaOveFaktureVecPostoji(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skipped when no handler is attached. Otherwise the boxed Short, or the error, is passed
        ''' on through the typed args.
        ''' </summary>
        Private Sub OnDaLiKalkulacijaOveFaktureVecPostojiCompleted(ByVal state As Object)
            If (Not (Me.DaLiKalkulacijaOveFaktureVecPostojiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DaLiKalkulacijaOveFaktureVecPostojiCompleted(Me, New DaLiKalkulacijaOveFaktureVecPostojiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DaLiKalkulacijaOveFaktureVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String)
            ' Forwards all eight arguments with a Nothing userState.
            Me.DaLiKalkulacijaOveFaktureVecPostojiAsync(FirmaID, Skladiste, idZagZbogModify, brojFakture, Dobavljac, godinaDokumenta, VD, brojKalk, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DaLiKalkulacijaOveFaktureVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagZbogModify As Integer, ByVal brojFakture As String, ByVal Dobavljac As String, ByVal godinaDokumenta As Short, ByVal VD As Short, ByVal brojKalk As String, ByVal userState As Object)
            ' The delegates are cached per instance, as for every operation here.
            If (Me.onBeginDaLiKalkulacijaOveFaktureVecPostojiDelegate Is Nothing) Then
                Me.onBeginDaLiKalkulacijaOveFaktureVecPostojiDelegate = AddressOf Me.OnBeginDaLiKalkulacijaOveFaktureVecPostoji
            End If
            If (Me.onEndDaLiKalkulacijaOveFaktureVecPostojiDelegate Is Nothing) Then
                Me.onEndDaLiKalkulacijaOveFaktureVecPostojiDelegate = AddressOf Me.OnEndDaLiKalkulacijaOveFaktureVecPostoji
            End If
            If (Me.onDaLiKalkulacijaOveFaktureVecPostojiCompletedDelegate Is Nothing) Then
                Me.onDaLiKalkulacijaOveFaktureVecPostojiCompletedDelegate = AddressOf Me.OnDaLiKalkulacijaOveFaktureVecPostojiCompleted
            End If
            ' Eight values are packed. For example, Skladiste sits at index 1 and godinaDokumenta
            ' at index 5, and each must match the CType index used in
            ' OnBeginDaLiKalkulacijaOveFaktureVecPostoji.
            MyBase.InvokeAsync(Me.onBeginDaLiKalkulacijaOveFaktureVecPostojiDelegate, New Object() {FirmaID, Skladiste, idZagZbogModify, brojFakture, Dobavljac, godinaDokumenta, VD, brojKalk}, Me.onEndDaLiKalkulacijaOveFaktureVecPostojiDelegate, Me.onDaLiKalkulacijaOveFaktureVecPostojiCompletedDelegate, userState)
        End Sub
        
        '''<remarks/>
        Public Function DaLiFakturaSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal VD As Short) As Short Implements LineWin.CloudRM.ICloudRM.DaLiFakturaSaOvimBrojemVecPostoji
            ' A six-argument check that returns a Short from the service. idZagalavljaZbogModify
            ' is sent as an Integer, and the other numbers as Shorts.
            Return MyBase.Channel.DaLiFakturaSaOvimBrojemVecPostoji(FirmaID, Skladiste, idZagalavljaZbogModify, BrojDokumenta, Godina, VD)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginDaLiFakturaSaOvimBrojemVecPostoji(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal VD As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRM.ICloudRM.BeginDaLiFakturaSaOvimBrojemVecPostoji
            ' The returned IAsyncResult must later be given to
            ' EndDaLiFakturaSaOvimBrojemVecPostoji.
            Return MyBase.Channel.BeginDaLiFakturaSaOvimBrojemVecPostoji(FirmaID, Skladiste, idZagalavljaZbogModify, BrojDokumenta, Godina, VD, callback, asyncState)
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndDaLiFakturaSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Short Implements LineWin.CloudRM.ICloudRM.EndDaLiFakturaSaOvimBrojemVecPostoji
            ' Yields the Short from the matching Begin call, or throws that call's error.
            Return MyBase.Channel.EndDaLiFakturaSaOvimBrojemVecPostoji(result)
        End Function
        
        ''' <summary>
        ''' Six positions are read: 0 FirmaID, 1 Skladiste, 2 idZagalavljaZbogModify, 3
        ''' BrojDokumenta, 4 Godina, 5 VD.
        ''' </summary>
        Private Function OnBeginDaLiFakturaSaOvimBrojemVecPostoji(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Short = CType(inValues(1),Short)
            Dim idZagalavljaZbogModify As Integer = CType(inValues(2),Integer)
            Dim BrojDokumenta As String = CType(inValues(3),String)
            Dim Godina As Short = CType(inValues(4),Short)
            Dim VD As Short = CType(inValues(5),Short)
            Return Me.BeginDaLiFakturaSaOvimBrojemVecPostoji(FirmaID, Skladiste, idZagalavljaZbogModify, BrojDokumenta, Godina, VD, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Boxes the Short into element 0 of the result array, which becomes e.Results.
        ''' </summary>
        Private Function OnEndDaLiFakturaSaOvimBrojemVecPostoji(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As Short = Me.EndDaLiFakturaSaOvimBrojemVecPostoji(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Builds DaLiFakturaSaOvimBrojemVecPostojiCompletedEventArgs from e.Results, so handlers
        ''' get the Short together with any error.
        ''' </summary>
        Private Sub OnDaLiFakturaSaOvimBrojemVecPostojiCompleted(ByVal state As Object)
            If (Not (Me.DaLiFakturaSaOvimBrojemVecPostojiCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRM.ICloudRM).InvokeAsyncCompletedEventArgs)
                RaiseEvent DaLiFakturaSaOvimBrojemVecPostojiCompleted(Me, New DaLiFakturaSaOvimBrojemVecPostojiCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DaLiFakturaSaOvimBrojemVecPostojiAsync(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal idZagalavljaZbogModify As Integer, ByVal BrojDokumenta As String, ByVal Godina As Short, ByVal VD As Short)
            ' Forwards the six arguments unchanged, adding a Nothing userState.
            Me.DaLiFakturaSaOvimBrojemVecPostojiAsync(FirmaID, Skladiste, idZagalavljaZbogModify, BrojDokumenta, Godina, VD, Nothing)
        End Sub
        
    End Class
    
End Namespace
