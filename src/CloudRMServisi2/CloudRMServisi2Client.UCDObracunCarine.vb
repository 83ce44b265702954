' Client proxy for a group of remote report and print operations on the service contract, each
' returning a DataSet. Most operations can be called three ways: a blocking call straight on the
' channel, a Begin/End pair on the channel's asynchronous pattern, or an event-based Async
' overload routed through ClientBase.InvokeAsync. On the event path, arguments are packed into an
' Object array, unpacked by an OnBegin helper in the same positional order, and passed to the
' Begin method. An OnEnd helper then gathers any ByRef message and the DataSet into a results
' array, and an On...Completed helper wraps that array in typed event args and raises the
' operation's Completed event. The helper delegates live in per-operation fields that are built on
' the first Async call and reused after that.
Option Strict On
Option Explicit On

Imports System
Imports System.Data
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace CloudRMServisi2
    
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' The three cached delegate fields are filled only while they are still Nothing, so the
        ''' first call wires them and later calls reuse the same instances. InvokeAsync then runs
        ''' the begin and end steps and reports through the completed delegate. userState comes back
        ''' unchanged in the event args.
        ''' </summary>
        Public Overloads Sub Report_UCD_EvidencijaMaterijalaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_UCD_EvidencijaMaterijalaDelegate Is Nothing) Then
                Me.onBeginReport_UCD_EvidencijaMaterijalaDelegate = AddressOf Me.OnBeginReport_UCD_EvidencijaMaterijala
            End If
            If (Me.onEndReport_UCD_EvidencijaMaterijalaDelegate Is Nothing) Then
                Me.onEndReport_UCD_EvidencijaMaterijalaDelegate = AddressOf Me.OnEndReport_UCD_EvidencijaMaterijala
            End If
            If (Me.onReport_UCD_EvidencijaMaterijalaCompletedDelegate Is Nothing) Then
                Me.onReport_UCD_EvidencijaMaterijalaCompletedDelegate = AddressOf Me.OnReport_UCD_EvidencijaMaterijalaCompleted
            End If
            ' The array is handed to the begin delegate as its inValues, so its element order is
            ' the contract between the two. ID is boxed into the Object array here.
            MyBase.InvokeAsync(Me.onBeginReport_UCD_EvidencijaMaterijalaDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndReport_UCD_EvidencijaMaterijalaDelegate, Me.onReport_UCD_EvidencijaMaterijalaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocks until the reply arrives. Because sMessage is ByRef, the message the service
        ''' returns replaces the caller's variable, and the DataSet is the function result.
        ''' </summary>
        Public Function Report_UCD_FakturaSpecKompProizvoda(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRMServisi2.Report_UCD_FakturaSpecKompProizvoda
            Return MyBase.Channel.Report_UCD_FakturaSpecKompProizvoda(FirmaID, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Returns at once with an IAsyncResult that must later be passed to
        ''' EndReport_UCD_FakturaSpecKompProizvoda to get the DataSet and message. The attribute
        ''' hides this member from default IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_UCD_FakturaSpecKompProizvoda(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi2.BeginReport_UCD_FakturaSpecKompProizvoda
            Return MyBase.Channel.BeginReport_UCD_FakturaSpecKompProizvoda(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by the matching Begin method and blocks until the reply is
        ''' ready. It writes the service's message into sMessage, and a fault from the service
        ''' surfaces here as an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_UCD_FakturaSpecKompProizvoda(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi2.EndReport_UCD_FakturaSpecKompProizvoda
            Return MyBase.Channel.EndReport_UCD_FakturaSpecKompProizvoda(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Reads back the array built by the Async overload by position: index 0 is FirmaID, 1 the
        ''' boxed ID and 2 sMessage. An element that cannot convert to its declared type throws
        ''' before any request is sent.
        ''' </summary>
        Private Function OnBeginReport_UCD_FakturaSpecKompProizvoda(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String
            FirmaID = CType(inValues(0), String)
            Dim ID As Integer
            ID = CType(inValues(1),Integer)
            Dim sMessage As String
            sMessage = CType(inValues(2), String)
            ' The local sMessage passed ByRef is not read again afterwards; the message from the
            ' reply is collected only in the end handler.
            Return Me.BeginReport_UCD_FakturaSpecKompProizvoda(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the begin step's IAsyncResult completes. The array it
        ''' returns becomes the Results of the completion args.
        ''' </summary>
        Private Function OnEndReport_UCD_FakturaSpecKompProizvoda(ByVal result As System.IAsyncResult) As Object()
            ' sMessage starts at String's default so it is assigned before being passed ByRef; the
            ' End call then overwrites it.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_UCD_FakturaSpecKompProizvoda(sMessage, result)
            ' Position 0 holds the message and position 1 holds the DataSet. For example, a reply
            ' with message "OK" and a two-table DataSet yields {"OK", ds}, and the typed event
            ' args read this array exactly as built.
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs after the end handler. state is ClientBase's InvokeAsyncCompletedEventArgs,
        ''' carrying the results array, any error, the cancel flag and the caller's userState.
        ''' </summary>
        Private Sub OnReport_UCD_FakturaSpecKompProizvodaCompleted(ByVal state As Object)
            ' Tests the event's backing field. With no subscribers, the cast and the new args
            ' object are skipped and the result is dropped.
            If (Not (Me.Report_UCD_FakturaSpecKompProizvodaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so an error
                ' from the end step reaches subscribers through the args and is not thrown here.
                RaiseEvent Report_UCD_FakturaSpecKompProizvodaCompleted(Me, New Report_UCD_FakturaSpecKompProizvodaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers cannot tell concurrent calls of this operation
        ''' apart by their state.
        ''' </summary>
        Public Overloads Sub Report_UCD_FakturaSpecKompProizvodaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Report_UCD_FakturaSpecKompProizvodaAsync(FirmaID, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is ByVal here, so the caller's variable never changes. The service's message
        ''' can only be read from the completed event's results.
        ''' </summary>
        Public Overloads Sub Report_UCD_FakturaSpecKompProizvodaAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_UCD_FakturaSpecKompProizvodaDelegate Is Nothing) Then
                Me.onBeginReport_UCD_FakturaSpecKompProizvodaDelegate = AddressOf Me.OnBeginReport_UCD_FakturaSpecKompProizvoda
            End If
            If (Me.onEndReport_UCD_FakturaSpecKompProizvodaDelegate Is Nothing) Then
                Me.onEndReport_UCD_FakturaSpecKompProizvodaDelegate = AddressOf Me.OnEndReport_UCD_FakturaSpecKompProizvoda
            End If
            If (Me.onReport_UCD_FakturaSpecKompProizvodaCompletedDelegate Is Nothing) Then
                Me.onReport_UCD_FakturaSpecKompProizvodaCompletedDelegate = AddressOf Me.OnReport_UCD_FakturaSpecKompProizvodaCompleted
            End If
            ' FirmaID, ID and sMessage are packed at indexes 0, 1 and 2, matching what
            ' OnBeginReport_UCD_FakturaSpecKompProizvoda reads back.
            MyBase.InvokeAsync(Me.onBeginReport_UCD_FakturaSpecKompProizvodaDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndReport_UCD_FakturaSpecKompProizvodaDelegate, Me.onReport_UCD_FakturaSpecKompProizvodaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as the other report calls: a blocking channel call with the service's message
        ''' returned through ByRef sMessage.
        ''' </summary>
        Public Function Report_UCD_EvidencijaGotovih(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRMServisi2.Report_UCD_EvidencijaGotovih
            Return MyBase.Channel.Report_UCD_EvidencijaGotovih(FirmaID, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair; the sMessage value written back at this point is not the reply,
        ''' which EndReport_UCD_EvidencijaGotovih supplies.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_UCD_EvidencijaGotovih(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi2.BeginReport_UCD_EvidencijaGotovih
            Return MyBase.Channel.BeginReport_UCD_EvidencijaGotovih(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must receive the IAsyncResult from BeginReport_UCD_EvidencijaGotovih. It fills sMessage
        ''' and returns the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_UCD_EvidencijaGotovih(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi2.EndReport_UCD_EvidencijaGotovih
            Return MyBase.Channel.EndReport_UCD_EvidencijaGotovih(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID, 1 the boxed ID and 2 sMessage, the same order used at the
        ''' InvokeAsync call below.
        ''' </summary>
        Private Function OnBeginReport_UCD_EvidencijaGotovih(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String
            FirmaID = CType(inValues(0), String)
            Dim ID As Integer
            ID = CType(inValues(1),Integer)
            Dim sMessage As String
            sMessage = CType(inValues(2), String)
            Return Me.BeginReport_UCD_EvidencijaGotovih(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds {sMessage, DataSet} in that order, which is the layout the completed event args
        ''' receive as Results.
        ''' </summary>
        Private Function OnEndReport_UCD_EvidencijaGotovih(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_UCD_EvidencijaGotovih(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' With no handler attached to Report_UCD_EvidencijaGotovihCompleted, nothing is raised and
        ''' the reply is discarded.
        ''' </summary>
        Private Sub OnReport_UCD_EvidencijaGotovihCompleted(ByVal state As Object)
            If (Not (Me.Report_UCD_EvidencijaGotovihCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_UCD_EvidencijaGotovihCompleted(Me, New Report_UCD_EvidencijaGotovihCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload below with no user state.
        ''' </summary>
        Public Overloads Sub Report_UCD_EvidencijaGotovihAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Report_UCD_EvidencijaGotovihAsync(FirmaID, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegates are created once per client instance and reused on every later call.
        ''' </summary>
        Public Overloads Sub Report_UCD_EvidencijaGotovihAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_UCD_EvidencijaGotovihDelegate Is Nothing) Then
                Me.onBeginReport_UCD_EvidencijaGotovihDelegate = AddressOf Me.OnBeginReport_UCD_EvidencijaGotovih
            End If
            If (Me.onEndReport_UCD_EvidencijaGotovihDelegate Is Nothing) Then
                Me.onEndReport_UCD_EvidencijaGotovihDelegate = AddressOf Me.OnEndReport_UCD_EvidencijaGotovih
            End If
            If (Me.onReport_UCD_EvidencijaGotovihCompletedDelegate Is Nothing) Then
                Me.onReport_UCD_EvidencijaGotovihCompletedDelegate = AddressOf Me.OnReport_UCD_EvidencijaGotovihCompleted
            End If
            ' The Object array and userState are the only data carried from here to the begin and
            ' completed handlers.
            MyBase.InvokeAsync(Me.onBeginReport_UCD_EvidencijaGotovihDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndReport_UCD_EvidencijaGotovihDelegate, Me.onReport_UCD_EvidencijaGotovihCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; the DataSet is the return value and the service's message replaces the
        ''' caller's sMessage.
        ''' </summary>
        Public Function Report_UCD_ObracunCarineKodFakture(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRMServisi2.Report_UCD_ObracunCarineKodFakture
            Return MyBase.Channel.Report_UCD_ObracunCarineKodFakture(FirmaID, ID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call without waiting; pair it with EndReport_UCD_ObracunCarineKodFakture on
        ''' the same IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_UCD_ObracunCarineKodFakture(ByVal FirmaID As String, ByVal ID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi2.BeginReport_UCD_ObracunCarineKodFakture
            Return MyBase.Channel.BeginReport_UCD_ObracunCarineKodFakture(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the reply is ready and writes the returned message into sMessage.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_UCD_ObracunCarineKodFakture(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi2.EndReport_UCD_ObracunCarineKodFakture
            Return MyBase.Channel.EndReport_UCD_ObracunCarineKodFakture(sMessage, result)
        End Function
        
        ''' <summary>
        ''' The unpack order FirmaID, ID, sMessage must stay in step with the array built in
        ''' Report_UCD_ObracunCarineKodFaktureAsync.
        ''' </summary>
        Private Function OnBeginReport_UCD_ObracunCarineKodFakture(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String
            FirmaID = CType(inValues(0), String)
            Dim ID As Integer
            ID = CType(inValues(1),Integer)
            Dim sMessage As String
            sMessage = CType(inValues(2), String)
            Return Me.BeginReport_UCD_ObracunCarineKodFakture(FirmaID, ID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The message comes first and the DataSet second in the results array, as in the other
        ''' message-returning operations.
        ''' </summary>
        Private Function OnEndReport_UCD_ObracunCarineKodFakture(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_UCD_ObracunCarineKodFakture(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Raises the typed event only when a handler is attached; error and cancellation flags
        ''' pass through untouched.
        ''' </summary>
        Private Sub OnReport_UCD_ObracunCarineKodFaktureCompleted(ByVal state As Object)
            If (Not (Me.Report_UCD_ObracunCarineKodFaktureCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_UCD_ObracunCarineKodFaktureCompleted(Me, New Report_UCD_ObracunCarineKodFaktureCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that supplies no user state.
        ''' </summary>
        Public Overloads Sub Report_UCD_ObracunCarineKodFaktureAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String)
            Me.Report_UCD_ObracunCarineKodFaktureAsync(FirmaID, ID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires the three delegates and then queues the call through InvokeAsync.
        ''' </summary>
        Public Overloads Sub Report_UCD_ObracunCarineKodFaktureAsync(ByVal FirmaID As String, ByVal ID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_UCD_ObracunCarineKodFaktureDelegate Is Nothing) Then
                Me.onBeginReport_UCD_ObracunCarineKodFaktureDelegate = AddressOf Me.OnBeginReport_UCD_ObracunCarineKodFakture
            End If
            If (Me.onEndReport_UCD_ObracunCarineKodFaktureDelegate Is Nothing) Then
                Me.onEndReport_UCD_ObracunCarineKodFaktureDelegate = AddressOf Me.OnEndReport_UCD_ObracunCarineKodFakture
            End If
            If (Me.onReport_UCD_ObracunCarineKodFaktureCompletedDelegate Is Nothing) Then
                Me.onReport_UCD_ObracunCarineKodFaktureCompletedDelegate = AddressOf Me.OnReport_UCD_ObracunCarineKodFaktureCompleted
            End If
            ' A change to this array's length or order requires the same change in
            ' OnBeginReport_UCD_ObracunCarineKodFakture.
            MyBase.InvokeAsync(Me.onBeginReport_UCD_ObracunCarineKodFaktureDelegate, New Object() {FirmaID, ID, sMessage}, Me.onEndReport_UCD_ObracunCarineKodFaktureDelegate, Me.onReport_UCD_ObracunCarineKodFaktureCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes two integer keys, ostID and otacID, ahead of sMessage; otherwise it follows the
        ''' same blocking pattern.
        ''' </summary>
        Public Function Report_UCD_Skart(ByVal FirmaID As String, ByVal ostID As Integer, ByVal otacID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRMServisi2.Report_UCD_Skart
            Return MyBase.Channel.Report_UCD_Skart(FirmaID, ostID, otacID, sMessage)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the four-argument call; the result is collected with
        ''' EndReport_UCD_Skart.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginReport_UCD_Skart(ByVal FirmaID As String, ByVal ostID As Integer, ByVal otacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi2.BeginReport_UCD_Skart
            Return MyBase.Channel.BeginReport_UCD_Skart(FirmaID, ostID, otacID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndReport_UCD_Skart(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi2.EndReport_UCD_Skart
            Return MyBase.Channel.EndReport_UCD_Skart(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Four positions here: 0 FirmaID, 1 ostID, 2 otacID, 3 sMessage. Swapping the two integer
        ''' entries in the Async array would not fail a cast; it would silently send the keys
        ''' reversed.
        ''' </summary>
        Private Function OnBeginReport_UCD_Skart(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String
            FirmaID = CType(inValues(0), String)
            Dim ostID As Integer
            ostID = CType(inValues(1),Integer)
            Dim otacID As Integer
            otacID = CType(inValues(2),Integer)
            Dim sMessage As String
            sMessage = CType(inValues(3), String)
            Return Me.BeginReport_UCD_Skart(FirmaID, ostID, otacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' sMessage is initialised for the ByRef call, then returned with the DataSet as {sMessage,
        ''' DataSet}.
        ''' </summary>
        Private Function OnEndReport_UCD_Skart(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndReport_UCD_Skart(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Wraps the InvokeAsync completion args in Report_UCD_SkartCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnReport_UCD_SkartCompleted(ByVal state As Object)
            If (Not (Me.Report_UCD_SkartCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Report_UCD_SkartCompleted(Me, New Report_UCD_SkartCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub Report_UCD_SkartAsync(ByVal FirmaID As String, ByVal ostID As Integer, ByVal otacID As Integer, ByVal sMessage As String)
            Me.Report_UCD_SkartAsync(FirmaID, ostID, otacID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegates are built on first use only, then reused for every later Skart request on this
        ''' client.
        ''' </summary>
        Public Overloads Sub Report_UCD_SkartAsync(ByVal FirmaID As String, ByVal ostID As Integer, ByVal otacID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginReport_UCD_SkartDelegate Is Nothing) Then
                Me.onBeginReport_UCD_SkartDelegate = AddressOf Me.OnBeginReport_UCD_Skart
            End If
            If (Me.onEndReport_UCD_SkartDelegate Is Nothing) Then
                Me.onEndReport_UCD_SkartDelegate = AddressOf Me.OnEndReport_UCD_Skart
            End If
            If (Me.onReport_UCD_SkartCompletedDelegate Is Nothing) Then
                Me.onReport_UCD_SkartCompletedDelegate = AddressOf Me.OnReport_UCD_SkartCompleted
            End If
            ' The packed order FirmaID, ostID, otacID, sMessage is what OnBeginReport_UCD_Skart
            ' expects at indexes 0 to 3.
            MyBase.InvokeAsync(Me.onBeginReport_UCD_SkartDelegate, New Object() {FirmaID, ostID, otacID, sMessage}, Me.onEndReport_UCD_SkartDelegate, Me.onReport_UCD_SkartCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Has no message parameter; the only output is the DataSet. Nacin is a Short and is passed
        ''' to the service as is.
        ''' </summary>
        Public Function UCD_GridPoCarinskimTarifama(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Nacin As Short) As System.Data.DataSet Implements ICloudRMServisi2.UCD_GridPoCarinskimTarifama
            Return MyBase.Channel.UCD_GridPoCarinskimTarifama(FirmaID, ZagID, Nacin)
        End Function
        
        ''' <summary>
        ''' Starts the call and pairs with EndUCD_GridPoCarinskimTarifama, which takes only the
        ''' IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUCD_GridPoCarinskimTarifama(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Nacin As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi2.BeginUCD_GridPoCarinskimTarifama
            Return MyBase.Channel.BeginUCD_GridPoCarinskimTarifama(FirmaID, ZagID, Nacin, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' No ByRef output, so the End call returns just the DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUCD_GridPoCarinskimTarifama(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi2.EndUCD_GridPoCarinskimTarifama
            Return MyBase.Channel.EndUCD_GridPoCarinskimTarifama(result)
        End Function
        
        ''' <summary>
        ''' Nacin was boxed as a Short at the Async call and is converted back to Short here. Index
        ''' 0 is FirmaID, 1 ZagID and 2 Nacin.
        ''' </summary>
        Private Function OnBeginUCD_GridPoCarinskimTarifama(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String
            FirmaID = CType(inValues(0), String)
            Dim ZagID As Integer
            ZagID = CType(inValues(1),Integer)
            Dim Nacin As Short
            Nacin = CType(inValues(2),Short)
            Return Me.BeginUCD_GridPoCarinskimTarifama(FirmaID, ZagID, Nacin, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' With no message to return, the results array holds a single element, so the DataSet sits
        ''' at index 0 rather than index 1 as in the message-returning operations.
        ''' </summary>
        Private Function OnEndUCD_GridPoCarinskimTarifama(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUCD_GridPoCarinskimTarifama(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the one-element results array inside
        ''' UCD_GridPoCarinskimTarifamaCompletedEventArgs.
        ''' </summary>
        Private Sub OnUCD_GridPoCarinskimTarifamaCompleted(ByVal state As Object)
            If (Not (Me.UCD_GridPoCarinskimTarifamaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent UCD_GridPoCarinskimTarifamaCompleted(Me, New UCD_GridPoCarinskimTarifamaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that supplies no user state.
        ''' </summary>
        Public Overloads Sub UCD_GridPoCarinskimTarifamaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Nacin As Short)
            Me.UCD_GridPoCarinskimTarifamaAsync(FirmaID, ZagID, Nacin, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same lazy delegate wiring as the other Async overloads, keyed to this operation's
        ''' own fields.
        ''' </summary>
        Public Overloads Sub UCD_GridPoCarinskimTarifamaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal Nacin As Short, ByVal userState As Object)
            If (Me.onBeginUCD_GridPoCarinskimTarifamaDelegate Is Nothing) Then
                Me.onBeginUCD_GridPoCarinskimTarifamaDelegate = AddressOf Me.OnBeginUCD_GridPoCarinskimTarifama
            End If
            If (Me.onEndUCD_GridPoCarinskimTarifamaDelegate Is Nothing) Then
                Me.onEndUCD_GridPoCarinskimTarifamaDelegate = AddressOf Me.OnEndUCD_GridPoCarinskimTarifama
            End If
            If (Me.onUCD_GridPoCarinskimTarifamaCompletedDelegate Is Nothing) Then
                Me.onUCD_GridPoCarinskimTarifamaCompletedDelegate = AddressOf Me.OnUCD_GridPoCarinskimTarifamaCompleted
            End If
            ' Three values are packed here: FirmaID, ZagID and Nacin, with no message slot.
            MyBase.InvokeAsync(Me.onBeginUCD_GridPoCarinskimTarifamaDelegate, New Object() {FirmaID, ZagID, Nacin}, Me.onEndUCD_GridPoCarinskimTarifamaDelegate, Me.onUCD_GridPoCarinskimTarifamaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Two inputs and no message; the blocking call returns only the DataSet.
        ''' </summary>
        Public Function UCD_PrintUlazSpedicija(ByVal Firma As String, ByVal ZagID As Integer) As System.Data.DataSet Implements ICloudRMServisi2.UCD_PrintUlazSpedicija
            Return MyBase.Channel.UCD_PrintUlazSpedicija(Firma, ZagID)
        End Function
        
        ''' <summary>
        ''' Pair with EndUCD_PrintUlazSpedicija using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUCD_PrintUlazSpedicija(ByVal Firma As String, ByVal ZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi2.BeginUCD_PrintUlazSpedicija
            Return MyBase.Channel.BeginUCD_PrintUlazSpedicija(Firma, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet from the completed call; there is no ByRef output.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUCD_PrintUlazSpedicija(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi2.EndUCD_PrintUlazSpedicija
            Return MyBase.Channel.EndUCD_PrintUlazSpedicija(result)
        End Function
        
        ''' <summary>
        ''' Only two positions are read: 0 as Firma and 1 as ZagID.
        ''' </summary>
        Private Function OnBeginUCD_PrintUlazSpedicija(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String
            Firma = CType(inValues(0), String)
            Dim ZagID As Integer
            ZagID = CType(inValues(1),Integer)
            Return Me.BeginUCD_PrintUlazSpedicija(Firma, ZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element results array with the DataSet at index 0.
        ''' </summary>
        Private Function OnEndUCD_PrintUlazSpedicija(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndUCD_PrintUlazSpedicija(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Skips the event entirely when UCD_PrintUlazSpedicijaCompleted has no subscribers.
        ''' </summary>
        Private Sub OnUCD_PrintUlazSpedicijaCompleted(ByVal state As Object)
            If (Not (Me.UCD_PrintUlazSpedicijaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent UCD_PrintUlazSpedicijaCompleted(Me, New UCD_PrintUlazSpedicijaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that supplies no user state.
        ''' </summary>
        Public Overloads Sub UCD_PrintUlazSpedicijaAsync(ByVal Firma As String, ByVal ZagID As Integer)
            Me.UCD_PrintUlazSpedicijaAsync(Firma, ZagID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Wires the delegates on first use, then queues the two-argument call.
        ''' </summary>
        Public Overloads Sub UCD_PrintUlazSpedicijaAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal userState As Object)
            If (Me.onBeginUCD_PrintUlazSpedicijaDelegate Is Nothing) Then
                Me.onBeginUCD_PrintUlazSpedicijaDelegate = AddressOf Me.OnBeginUCD_PrintUlazSpedicija
            End If
            If (Me.onEndUCD_PrintUlazSpedicijaDelegate Is Nothing) Then
                Me.onEndUCD_PrintUlazSpedicijaDelegate = AddressOf Me.OnEndUCD_PrintUlazSpedicija
            End If
            If (Me.onUCD_PrintUlazSpedicijaCompletedDelegate Is Nothing) Then
                Me.onUCD_PrintUlazSpedicijaCompletedDelegate = AddressOf Me.OnUCD_PrintUlazSpedicijaCompleted
            End If
            ' The array {Firma, ZagID} must match the two reads in OnBeginUCD_PrintUlazSpedicija.
            MyBase.InvokeAsync(Me.onBeginUCD_PrintUlazSpedicijaDelegate, New Object() {Firma, ZagID}, Me.onEndUCD_PrintUlazSpedicijaDelegate, Me.onUCD_PrintUlazSpedicijaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes ZagID and OtacID keys plus a ByRef message; the DataSet is returned and sMessage
        ''' receives the service's text.
        ''' </summary>
        Public Function UCD_PrintKomentar(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String) As System.Data.DataSet Implements ICloudRMServisi2.UCD_PrintKomentar
            Return MyBase.Channel.UCD_PrintKomentar(Firma, ZagID, OtacID, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call; the sMessage written back here is not the reply, which comes from
        ''' EndUCD_PrintKomentar.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginUCD_PrintKomentar(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ICloudRMServisi2.BeginUCD_PrintKomentar
            Return MyBase.Channel.BeginUCD_PrintKomentar(Firma, ZagID, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the call and fills sMessage from the reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndUCD_PrintKomentar(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements ICloudRMServisi2.EndUCD_PrintKomentar
            Return MyBase.Channel.EndUCD_PrintKomentar(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 3 map to Firma, ZagID, OtacID and sMessage, the same order as the Async
        ''' overload's array.
        ''' </summary>
        Private Function OnBeginUCD_PrintKomentar(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim Firma As String
            Firma = CType(inValues(0), String)
            Dim ZagID As Integer
            ZagID = CType(inValues(1),Integer)
            Dim OtacID As Integer
            OtacID = CType(inValues(2),Integer)
            Dim sMessage As String
            sMessage = CType(inValues(3), String)
            Return Me.BeginUCD_PrintKomentar(Firma, ZagID, OtacID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns {sMessage, DataSet}, so subscribers find the message at index 0 and the DataSet
        ''' at index 1.
        ''' </summary>
        Private Function OnEndUCD_PrintKomentar(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal As System.Data.DataSet = Me.EndUCD_PrintKomentar(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Hands the results, error, cancel flag and user state to
        ''' UCD_PrintKomentarCompletedEventArgs.
        ''' </summary>
        Private Sub OnUCD_PrintKomentarCompleted(ByVal state As Object)
            If (Not (Me.UCD_PrintKomentarCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent UCD_PrintKomentarCompleted(Me, New UCD_PrintKomentarCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub UCD_PrintKomentarAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String)
            Me.UCD_PrintKomentarAsync(Firma, ZagID, OtacID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' sMessage is passed ByVal, so the message comes back only through the completed event.
        ''' </summary>
        Public Overloads Sub UCD_PrintKomentarAsync(ByVal Firma As String, ByVal ZagID As Integer, ByVal OtacID As Integer, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginUCD_PrintKomentarDelegate Is Nothing) Then
                Me.onBeginUCD_PrintKomentarDelegate = AddressOf Me.OnBeginUCD_PrintKomentar
            End If
            If (Me.onEndUCD_PrintKomentarDelegate Is Nothing) Then
                Me.onEndUCD_PrintKomentarDelegate = AddressOf Me.OnEndUCD_PrintKomentar
            End If
            If (Me.onUCD_PrintKomentarCompletedDelegate Is Nothing) Then
                Me.onUCD_PrintKomentarCompletedDelegate = AddressOf Me.OnUCD_PrintKomentarCompleted
            End If
            ' The order Firma, ZagID, OtacID, sMessage must stay aligned with
            ' OnBeginUCD_PrintKomentar.
            MyBase.InvokeAsync(Me.onBeginUCD_PrintKomentarDelegate, New Object() {Firma, ZagID, OtacID, sMessage}, Me.onEndUCD_PrintKomentarDelegate, Me.onUCD_PrintKomentarCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking channel call taking Firma and ZagID and returning a DataSet. Only the
        ''' synchronous form appears in this class.
        ''' </summary>
        Public Function KonsolidacijaPomocneEvidencije(ByVal Firma As String, ByVal ZagID As Integer) As System.Data.DataSet Implements ICloudRMServisi2.KonsolidacijaPomocneEvidencije
            Return MyBase.Channel.KonsolidacijaPomocneEvidencije(Firma, ZagID)
        End Function
        
    End Class
    
End Namespace
