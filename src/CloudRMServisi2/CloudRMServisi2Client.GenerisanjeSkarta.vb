' Forwards a set of service operations to the WCF channel held by ClientBase, and offers each one
' in three shapes: a blocking call, a Begin/End pair built on IAsyncResult, and an event-based
' XxxAsync call. On the event-based path, the arguments are packed into an Object array and handed
' to ClientBase.InvokeAsync with three per-operation delegates, each cached in a field on first
' use. The base class then runs OnBeginXxx to unpack the array and call BeginXxx, and OnEndXxx to
' call EndXxx and wrap the reply in an Object array. Last it runs OnXxxCompleted, which raises the
' matching Completed event. Every blocking and Begin/End path ends in MyBase.Channel, the one
' piece of state they all share. PopulateGridInventureStaByte works with ServisiRequest3 and
' RobnoResponseByte message objects, and extra overloads convert between those objects and plain
' values.
Imports System.ComponentModel
Imports System.ServiceModel


Namespace CloudRMServisi2
    
    Partial Public Class CloudRMServisi2Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2)
        Implements LineWin.CloudRMServisi2.ICloudRMServisi2
        
        ''' <summary>
        ''' Convenience overload that passes a Nothing user state, so a Completed handler sees
        ''' UserState as Nothing and cannot use it to tell two overlapping RENNOVEL calls apart.
        ''' </summary>
        Public Overloads Sub Kalkulacije_ImportDS_RENNOVELAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.Kalkulacije_ImportDS_RENNOVELAsync(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Event-based call that returns at once; the outcome arrives through
        ''' Kalkulacije_ImportDS_RENNOVELCompleted. The completion is raised through the
        ''' synchronization context captured at this call, so a call made on the WinForms UI thread
        ''' gets its event back on that thread.
        ''' </summary>
        Public Overloads Sub Kalkulacije_ImportDS_RENNOVELAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Short, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            ' The three delegates are created on the first event-based call and kept in fields, so
            ' later calls reuse the same instances rather than building new ones each time.
            If (Me.onBeginKalkulacije_ImportDS_RENNOVELDelegate Is Nothing) Then
                Me.onBeginKalkulacije_ImportDS_RENNOVELDelegate = AddressOf Me.OnBeginKalkulacije_ImportDS_RENNOVEL
            End If
            If (Me.onEndKalkulacije_ImportDS_RENNOVELDelegate Is Nothing) Then
                Me.onEndKalkulacije_ImportDS_RENNOVELDelegate = AddressOf Me.OnEndKalkulacije_ImportDS_RENNOVEL
            End If
            If (Me.onKalkulacije_ImportDS_RENNOVELCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_ImportDS_RENNOVELCompletedDelegate = AddressOf Me.OnKalkulacije_ImportDS_RENNOVELCompleted
            End If
            ' The values reach the begin delegate as one Object array, so their order must match
            ' the positions OnBeginKalkulacije_ImportDS_RENNOVEL reads them from. VS is boxed here
            ' as a Short, while the GS variant boxes it as a Byte.
            MyBase.InvokeAsync(Me.onBeginKalkulacije_ImportDS_RENNOVELDelegate, New Object() {FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ}, Me.onEndKalkulacije_ImportDS_RENNOVELDelegate, Me.onKalkulacije_ImportDS_RENNOVELCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call: sends the request over MyBase.Channel and waits for the String reply.
        ''' Communication errors and service faults reach the caller as exceptions thrown from the
        ''' channel.
        ''' </summary>
        Public Function Kalkulacije_ImportDS_GS(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Byte, ByVal myGNC As Short, ByVal myGZ As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Kalkulacije_ImportDS_GS
            Return MyBase.Channel.Kalkulacije_ImportDS_GS(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ)
        End Function
        
        ''' <summary>
        ''' Starts the operation without blocking. The IAsyncResult must later go to
        ''' EndKalkulacije_ImportDS_GS, which is where the reply or any fault comes out. asyncState
        ''' comes back as IAsyncResult.AsyncState. EditorBrowsableState.Advanced keeps this pair out
        ''' of the default IntelliSense list.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_ImportDS_GS(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Byte, ByVal myGNC As Short, ByVal myGZ As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKalkulacije_ImportDS_GS
            Return MyBase.Channel.BeginKalkulacije_ImportDS_GS(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginKalkulacije_ImportDS_GS. If the reply is not in yet, it
        ''' waits for it. A service fault is thrown here, not from Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_ImportDS_GS(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKalkulacije_ImportDS_GS
            Return MyBase.Channel.EndKalkulacije_ImportDS_GS(result)
        End Function
        
        ''' <summary>
        ''' Called by ClientBase.InvokeAsync with the array built in Kalkulacije_ImportDS_GSAsync.
        ''' Indexes 0 to 6 map in order to FirmaID, uZagID, DS, SkladID, VS, myGNC and myGZ, so
        ''' adding or reordering a parameter means changing both places.
        ''' </summary>
        Private Function OnBeginKalkulacije_ImportDS_GS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim uZagID As Integer = CType(inValues(1),Integer)
            Dim DS As System.Data.DataSet = CType(inValues(2),System.Data.DataSet)
            Dim SkladID As Short = CType(inValues(3),Short)
            Dim VS As Byte = CType(inValues(4),Byte)
            Dim myGNC As Short = CType(inValues(5),Short)
            Dim myGZ As Short = CType(inValues(6),Short)
            ' The callback passed on here belongs to the base class and not to user code. When the
            ' reply arrives, it leads back into InvokeAsync, which then calls
            ' OnEndKalkulacije_ImportDS_GS.
            Return Me.BeginKalkulacije_ImportDS_GS(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The array returned here becomes InvokeAsyncCompletedEventArgs.Results, so the String
        ''' reply sits at Results(0). If EndKalkulacije_ImportDS_GS throws, the base class catches
        ''' the exception and reports it as the event's Error instead of letting it escape.
        ''' </summary>
        Private Function OnEndKalkulacije_ImportDS_GS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKalkulacije_ImportDS_GS(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The base class posts this method through the operation's synchronization context once
        ''' the call has finished or failed, and passes its InvokeAsyncCompletedEventArgs as state.
        ''' </summary>
        Private Sub OnKalkulacije_ImportDS_GSCompleted(ByVal state As Object)
            ' Kalkulacije_ImportDS_GSCompletedEvent is the hidden backing field VB creates for the
            ' event. With no handler attached, the reply or error is dropped without notice.
            If (Not (Me.Kalkulacije_ImportDS_GSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args type. When the End step failed, Error is set and Results holds no reply, so
                ' a handler must check Error before reading the result.
                RaiseEvent Kalkulacije_ImportDS_GSCompleted(Me, New Kalkulacije_ImportDS_GSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state, as the other short XxxAsync overloads do.
        ''' </summary>
        Public Overloads Sub Kalkulacije_ImportDS_GSAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Byte, ByVal myGNC As Short, ByVal myGZ As Short)
            Me.Kalkulacije_ImportDS_GSAsync(FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ, CType(Nothing,Object))
        End Sub
        
        Public Overloads Sub Kalkulacije_ImportDS_GSAsync(ByVal FirmaID As String, ByVal uZagID As Integer, ByVal DS As System.Data.DataSet, ByVal SkladID As Short, ByVal VS As Byte, ByVal myGNC As Short, ByVal myGZ As Short, ByVal userState As Object)
            ' Same lazy setup as in the RENNOVEL variant: each delegate is built at most once per
            ' client instance.
            If (Me.onBeginKalkulacije_ImportDS_GSDelegate Is Nothing) Then
                Me.onBeginKalkulacije_ImportDS_GSDelegate = AddressOf Me.OnBeginKalkulacije_ImportDS_GS
            End If
            If (Me.onEndKalkulacije_ImportDS_GSDelegate Is Nothing) Then
                Me.onEndKalkulacije_ImportDS_GSDelegate = AddressOf Me.OnEndKalkulacije_ImportDS_GS
            End If
            If (Me.onKalkulacije_ImportDS_GSCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_ImportDS_GSCompletedDelegate = AddressOf Me.OnKalkulacije_ImportDS_GSCompleted
            End If
            ' The array order here must match the indexes read in OnBeginKalkulacije_ImportDS_GS.
            ' The Byte VS is boxed as a Byte, which is the type that method converts it back to.
            MyBase.InvokeAsync(Me.onBeginKalkulacije_ImportDS_GSDelegate, New Object() {FirmaID, uZagID, DS, SkladID, VS, myGNC, myGZ}, Me.onEndKalkulacije_ImportDS_GSDelegate, Me.onKalkulacije_ImportDS_GSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends data as one whole byte array inside a single message, so its
        ''' size counts against the binding's message size limits. Datum is a Date value and cannot
        ''' be Nothing.
        ''' </summary>
        Public Function RadniNalog_ImportByte_GS(ByVal FirmaID As String, ByVal data() As Byte, ByVal SkladID As Short, ByVal SkladID2 As Short, ByVal VS2 As Byte, ByVal Kupac As String, ByVal Datum As Date, ByVal ObrJed As String, ByVal PoUgovoru As Integer) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.RadniNalog_ImportByte_GS
            Return MyBase.Channel.RadniNalog_ImportByte_GS(FirmaID, data, SkladID, SkladID2, VS2, Kupac, Datum, ObrJed, PoUgovoru)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of RadniNalog_ImportByte_GS. The byte array is captured by reference
        ''' when the call starts, so the caller should not change data until the call has finished.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalog_ImportByte_GS(ByVal FirmaID As String, ByVal data() As Byte, ByVal SkladID As Short, ByVal SkladID2 As Short, ByVal VS2 As Byte, ByVal Kupac As String, ByVal Datum As Date, ByVal ObrJed As String, ByVal PoUgovoru As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginRadniNalog_ImportByte_GS
            Return MyBase.Channel.BeginRadniNalog_ImportByte_GS(FirmaID, data, SkladID, SkladID2, VS2, Kupac, Datum, ObrJed, PoUgovoru, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the Begin call and returns the service's String reply, or throws the fault the
        ''' service returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalog_ImportByte_GS(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndRadniNalog_ImportByte_GS
            Return MyBase.Channel.EndRadniNalog_ImportByte_GS(result)
        End Function
        
        ''' <summary>
        ''' Indexes 0 to 8 follow the array built in RadniNalog_ImportByte_GSAsync: FirmaID, data,
        ''' SkladID, SkladID2, VS2, Kupac, Datum, ObrJed, PoUgovoru. Both sides must be changed
        ''' together.
        ''' </summary>
        Private Function OnBeginRadniNalog_ImportByte_GS(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim data() As Byte = CType(inValues(1),Byte())
            Dim SkladID As Short = CType(inValues(2),Short)
            Dim SkladID2 As Short = CType(inValues(3),Short)
            Dim VS2 As Byte = CType(inValues(4),Byte)
            Dim Kupac As String = CType(inValues(5),String)
            Dim Datum As Date = CType(inValues(6),Date)
            Dim ObrJed As String = CType(inValues(7),String)
            Dim PoUgovoru As Integer = CType(inValues(8),Integer)
            ' As in the other OnBegin methods, the callback and asyncState come from InvokeAsync,
            ' so completion flows to OnEndRadniNalog_ImportByte_GS.
            Return Me.BeginRadniNalog_ImportByte_GS(FirmaID, data, SkladID, SkladID2, VS2, Kupac, Datum, ObrJed, PoUgovoru, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the String reply as Results(0). An exception thrown from the End call is caught
        ''' upstream and reported as Error.
        ''' </summary>
        Private Function OnEndRadniNalog_ImportByte_GS(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRadniNalog_ImportByte_GS(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises RadniNalog_ImportByte_GSCompleted only when a handler is attached. Otherwise the
        ''' outcome is discarded.
        ''' </summary>
        Private Sub OnRadniNalog_ImportByte_GSCompleted(ByVal state As Object)
            If (Not (Me.RadniNalog_ImportByte_GSCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalog_ImportByte_GSCompleted(Me, New RadniNalog_ImportByte_GSCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Short form without a user state. The Completed handler receives UserState as Nothing.
        ''' </summary>
        Public Overloads Sub RadniNalog_ImportByte_GSAsync(ByVal FirmaID As String, ByVal data() As Byte, ByVal SkladID As Short, ByVal SkladID2 As Short, ByVal VS2 As Byte, ByVal Kupac As String, ByVal Datum As Date, ByVal ObrJed As String, ByVal PoUgovoru As Integer)
            Me.RadniNalog_ImportByte_GSAsync(FirmaID, data, SkladID, SkladID2, VS2, Kupac, Datum, ObrJed, PoUgovoru, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' The three handler delegates are cached on the first call, so repeat calls on the same
        ''' client share them.
        ''' </summary>
        Public Overloads Sub RadniNalog_ImportByte_GSAsync(ByVal FirmaID As String, ByVal data() As Byte, ByVal SkladID As Short, ByVal SkladID2 As Short, ByVal VS2 As Byte, ByVal Kupac As String, ByVal Datum As Date, ByVal ObrJed As String, ByVal PoUgovoru As Integer, ByVal userState As Object)
            If (Me.onBeginRadniNalog_ImportByte_GSDelegate Is Nothing) Then
                Me.onBeginRadniNalog_ImportByte_GSDelegate = AddressOf Me.OnBeginRadniNalog_ImportByte_GS
            End If
            If (Me.onEndRadniNalog_ImportByte_GSDelegate Is Nothing) Then
                Me.onEndRadniNalog_ImportByte_GSDelegate = AddressOf Me.OnEndRadniNalog_ImportByte_GS
            End If
            If (Me.onRadniNalog_ImportByte_GSCompletedDelegate Is Nothing) Then
                Me.onRadniNalog_ImportByte_GSCompletedDelegate = AddressOf Me.OnRadniNalog_ImportByte_GSCompleted
            End If
            ' Nine values are packed in the exact order that OnBeginRadniNalog_ImportByte_GS
            ' unpacks them. The method returns at once, and the reply comes later through the
            ' Completed event.
            MyBase.InvokeAsync(Me.onBeginRadniNalog_ImportByte_GSDelegate, New Object() {FirmaID, data, SkladID, SkladID2, VS2, Kupac, Datum, ObrJed, PoUgovoru}, Me.onEndRadniNalog_ImportByte_GSDelegate, Me.onRadniNalog_ImportByte_GSCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends the seven values as given and returns the service's String
        ''' reply unchanged. Failures are thrown by the channel.
        ''' </summary>
        Public Function Kalkulacije_GenerisanjeNaimenovanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal UCD As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal Dok As String, ByVal DatDok As Date) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Kalkulacije_GenerisanjeNaimenovanja
            Return MyBase.Channel.Kalkulacije_GenerisanjeNaimenovanja(FirmaID, ZagID, UCD, Skladiste, VD, Dok, DatDok)
        End Function
        
        ''' <summary>
        ''' Begin half of the pair. The returned IAsyncResult is only useful when passed to
        ''' EndKalkulacije_GenerisanjeNaimenovanja.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_GenerisanjeNaimenovanja(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal UCD As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKalkulacije_GenerisanjeNaimenovanja
            Return MyBase.Channel.BeginKalkulacije_GenerisanjeNaimenovanja(FirmaID, ZagID, UCD, Skladiste, VD, Dok, DatDok, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the call begun by BeginKalkulacije_GenerisanjeNaimenovanja. If the reply has not
        ''' arrived yet, it blocks until it does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_GenerisanjeNaimenovanja(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKalkulacije_GenerisanjeNaimenovanja
            Return MyBase.Channel.EndKalkulacije_GenerisanjeNaimenovanja(result)
        End Function
        
        ''' <summary>
        ''' Unpacks indexes 0 to 6 in the same order Kalkulacije_GenerisanjeNaimenovanjaAsync packed
        ''' them: FirmaID, ZagID, UCD, Skladiste, VD, Dok, DatDok.
        ''' </summary>
        Private Function OnBeginKalkulacije_GenerisanjeNaimenovanja(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ZagID As Integer = CType(inValues(1),Integer)
            Dim UCD As String = CType(inValues(2),String)
            Dim Skladiste As Short = CType(inValues(3),Short)
            Dim VD As Short = CType(inValues(4),Short)
            Dim Dok As String = CType(inValues(5),String)
            Dim DatDok As Date = CType(inValues(6),Date)
            Return Me.BeginKalkulacije_GenerisanjeNaimenovanja(FirmaID, ZagID, UCD, Skladiste, VD, Dok, DatDok, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' The single-element array places the String reply at Results(0) of the completed event
        ''' args.
        ''' </summary>
        Private Function OnEndKalkulacije_GenerisanjeNaimenovanja(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKalkulacije_GenerisanjeNaimenovanja(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs on the context captured when the Async call was made, and converts the base args
        ''' into Kalkulacije_GenerisanjeNaimenovanjaCompletedEventArgs.
        ''' </summary>
        Private Sub OnKalkulacije_GenerisanjeNaimenovanjaCompleted(ByVal state As Object)
            If (Not (Me.Kalkulacije_GenerisanjeNaimenovanjaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacije_GenerisanjeNaimenovanjaCompleted(Me, New Kalkulacije_GenerisanjeNaimenovanjaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub Kalkulacije_GenerisanjeNaimenovanjaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal UCD As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal Dok As String, ByVal DatDok As Date)
            Me.Kalkulacije_GenerisanjeNaimenovanjaAsync(FirmaID, ZagID, UCD, Skladiste, VD, Dok, DatDok, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Delegates are created only when their field is still Nothing, so only the first call on
        ''' this client builds them.
        ''' </summary>
        Public Overloads Sub Kalkulacije_GenerisanjeNaimenovanjaAsync(ByVal FirmaID As String, ByVal ZagID As Integer, ByVal UCD As String, ByVal Skladiste As Short, ByVal VD As Short, ByVal Dok As String, ByVal DatDok As Date, ByVal userState As Object)
            If (Me.onBeginKalkulacije_GenerisanjeNaimenovanjaDelegate Is Nothing) Then
                Me.onBeginKalkulacije_GenerisanjeNaimenovanjaDelegate = AddressOf Me.OnBeginKalkulacije_GenerisanjeNaimenovanja
            End If
            If (Me.onEndKalkulacije_GenerisanjeNaimenovanjaDelegate Is Nothing) Then
                Me.onEndKalkulacije_GenerisanjeNaimenovanjaDelegate = AddressOf Me.OnEndKalkulacije_GenerisanjeNaimenovanja
            End If
            If (Me.onKalkulacije_GenerisanjeNaimenovanjaCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_GenerisanjeNaimenovanjaCompletedDelegate = AddressOf Me.OnKalkulacije_GenerisanjeNaimenovanjaCompleted
            End If
            ' The array order must stay in step with OnBeginKalkulacije_GenerisanjeNaimenovanja.
            ' Any error from the begin or end step is delivered through the event's Error rather
            ' than thrown here.
            MyBase.InvokeAsync(Me.onBeginKalkulacije_GenerisanjeNaimenovanjaDelegate, New Object() {FirmaID, ZagID, UCD, Skladiste, VD, Dok, DatDok}, Me.onEndKalkulacije_GenerisanjeNaimenovanjaDelegate, Me.onKalkulacije_GenerisanjeNaimenovanjaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking four-value call returning the service's String reply. Here vs is a Short.
        ''' </summary>
        Public Function Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal FirmaID As String, ByVal izKalkID As Integer, ByVal NaSkladistu As Short, ByVal vs As Short) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente
            Return MyBase.Channel.Kalkulacije_GenerisanjeSkarta_u_OstaleDokumente(FirmaID, izKalkID, NaSkladistu, vs)
        End Function
        
        ''' <summary>
        ''' Starts the call without blocking. callback is invoked when the reply is ready.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal FirmaID As String, ByVal izKalkID As Integer, ByVal NaSkladistu As Short, ByVal vs As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente
            Return MyBase.Channel.BeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(FirmaID, izKalkID, NaSkladistu, vs, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the String reply for an IAsyncResult returned by
        ''' BeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente. A service fault surfaces here as
        ''' an exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndKalkulacije_GenerisanjeSkarta_u_OstaleDokumente
            Return MyBase.Channel.EndKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(result)
        End Function
        
        ''' <summary>
        ''' Reads indexes 0 to 3 as FirmaID, izKalkID, NaSkladistu and vs, matching the array built
        ''' in the Async method.
        ''' </summary>
        Private Function OnBeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim izKalkID As Integer = CType(inValues(1),Integer)
            Dim NaSkladistu As Short = CType(inValues(2),Short)
            Dim vs As Short = CType(inValues(3),Short)
            Return Me.BeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(FirmaID, izKalkID, NaSkladistu, vs, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the reply at Results(0) for the Completed event.
        ''' </summary>
        Private Function OnEndKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndKalkulacije_GenerisanjeSkarta_u_OstaleDokumente(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Does nothing when no handler is attached to
        ''' Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompleted.
        ''' </summary>
        Private Sub OnKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompleted(ByVal state As Object)
            If (Not (Me.Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompleted(Me, New Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteAsync(ByVal FirmaID As String, ByVal izKalkID As Integer, ByVal NaSkladistu As Short, ByVal vs As Short)
            Me.Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteAsync(FirmaID, izKalkID, NaSkladistu, vs, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Lazy, once-per-instance creation of the begin, end and completed delegates.
        ''' </summary>
        Public Overloads Sub Kalkulacije_GenerisanjeSkarta_u_OstaleDokumenteAsync(ByVal FirmaID As String, ByVal izKalkID As Integer, ByVal NaSkladistu As Short, ByVal vs As Short, ByVal userState As Object)
            If (Me.onBeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate Is Nothing) Then
                Me.onBeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate = AddressOf Me.OnBeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente
            End If
            If (Me.onEndKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate Is Nothing) Then
                Me.onEndKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate = AddressOf Me.OnEndKalkulacije_GenerisanjeSkarta_u_OstaleDokumente
            End If
            If (Me.onKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompletedDelegate Is Nothing) Then
                Me.onKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompletedDelegate = AddressOf Me.OnKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompleted
            End If
            ' Four values, in the order OnBeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumente
            ' expects them.
            MyBase.InvokeAsync(Me.onBeginKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate, New Object() {FirmaID, izKalkID, NaSkladistu, vs}, Me.onEndKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteDelegate, Me.onKalkulacije_GenerisanjeSkarta_u_OstaleDokumenteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking FirmaID and two Integer IDs, returning the service's String reply.
        ''' </summary>
        Public Function RadniNalozi_GenerisanjeSkarta(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.RadniNalozi_GenerisanjeSkarta
            Return MyBase.Channel.RadniNalozi_GenerisanjeSkarta(FirmaID, zagID, otacZagID)
        End Function
        
        ''' <summary>
        ''' Begin half. The IAsyncResult must be finished with EndRadniNalozi_GenerisanjeSkarta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginRadniNalozi_GenerisanjeSkarta(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginRadniNalozi_GenerisanjeSkarta
            Return MyBase.Channel.BeginRadniNalozi_GenerisanjeSkarta(FirmaID, zagID, otacZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the String reply for a finished Begin call, or throws the service's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndRadniNalozi_GenerisanjeSkarta(ByVal result As System.IAsyncResult) As String Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndRadniNalozi_GenerisanjeSkarta
            Return MyBase.Channel.EndRadniNalozi_GenerisanjeSkarta(result)
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID, 1 is zagID and 2 is otacZagID. Swapping the two Integers in either
        ''' this method or the Async method would go unnoticed at run time, since both have the same
        ''' type.
        ''' </summary>
        Private Function OnBeginRadniNalozi_GenerisanjeSkarta(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim zagID As Integer = CType(inValues(1),Integer)
            Dim otacZagID As Integer = CType(inValues(2),Integer)
            Return Me.BeginRadniNalozi_GenerisanjeSkarta(FirmaID, zagID, otacZagID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the reply as Results(0).
        ''' </summary>
        Private Function OnEndRadniNalozi_GenerisanjeSkarta(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As String = Me.EndRadniNalozi_GenerisanjeSkarta(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises RadniNalozi_GenerisanjeSkartaCompleted with the copied results and error, only
        ''' when a handler is attached.
        ''' </summary>
        Private Sub OnRadniNalozi_GenerisanjeSkartaCompleted(ByVal state As Object)
            If (Not (Me.RadniNalozi_GenerisanjeSkartaCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent RadniNalozi_GenerisanjeSkartaCompleted(Me, New RadniNalozi_GenerisanjeSkartaCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub RadniNalozi_GenerisanjeSkartaAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer)
            Me.RadniNalozi_GenerisanjeSkartaAsync(FirmaID, zagID, otacZagID, CType(Nothing,Object))
        End Sub
        
        ''' <summary>
        ''' Caches the three delegates on the first call.
        ''' </summary>
        Public Overloads Sub RadniNalozi_GenerisanjeSkartaAsync(ByVal FirmaID As String, ByVal zagID As Integer, ByVal otacZagID As Integer, ByVal userState As Object)
            If (Me.onBeginRadniNalozi_GenerisanjeSkartaDelegate Is Nothing) Then
                Me.onBeginRadniNalozi_GenerisanjeSkartaDelegate = AddressOf Me.OnBeginRadniNalozi_GenerisanjeSkarta
            End If
            If (Me.onEndRadniNalozi_GenerisanjeSkartaDelegate Is Nothing) Then
                Me.onEndRadniNalozi_GenerisanjeSkartaDelegate = AddressOf Me.OnEndRadniNalozi_GenerisanjeSkarta
            End If
            If (Me.onRadniNalozi_GenerisanjeSkartaCompletedDelegate Is Nothing) Then
                Me.onRadniNalozi_GenerisanjeSkartaCompletedDelegate = AddressOf Me.OnRadniNalozi_GenerisanjeSkartaCompleted
            End If
            ' Packs the three values in the order OnBeginRadniNalozi_GenerisanjeSkarta reads them.
            MyBase.InvokeAsync(Me.onBeginRadniNalozi_GenerisanjeSkartaDelegate, New Object() {FirmaID, zagID, otacZagID}, Me.onEndRadniNalozi_GenerisanjeSkartaDelegate, Me.onRadniNalozi_GenerisanjeSkartaCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' The method bound to the contract through Implements: it takes the full ServisiRequest3
        ''' and returns the RobnoResponseByte as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function PopulateGridInventureStaByte(ByVal request As LineWin.CloudRMServisi2.ServisiRequest3) As LineWin.CloudRMServisi2.RobnoResponseByte Implements LineWin.CloudRMServisi2.ICloudRMServisi2.PopulateGridInventureStaByte
            Return MyBase.Channel.PopulateGridInventureStaByte(request)
        End Function
        
        ''' <summary>
        ''' Builds a ServisiRequest3 from the three values and calls through the interface, which
        ''' reaches the contract method above and then the channel. It then splits the
        ''' RobnoResponseByte: Bajtovi becomes the return value, and IsZip and Odgovor go to the
        ''' ByRef parameters. For example, a reply holding twelve bytes with IsZip True returns
        ''' those twelve bytes and sets IsZip to True. Acting on IsZip is left to the caller.
        ''' </summary>
        Public Function PopulateGridInventureStaByte(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim inValue As LineWin.CloudRMServisi2.ServisiRequest3 = New LineWin.CloudRMServisi2.ServisiRequest3()
            inValue.FirmaID = FirmaID
            inValue.ID_ili_Skladiste = ID_ili_Skladiste
            inValue.VS = VS
            Dim retVal As LineWin.CloudRMServisi2.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).PopulateGridInventureStaByte(inValue)
            ' The ByRef values are assigned only after the call returns. If the channel throws,
            ' IsZip and Odgovor keep whatever the caller passed in.
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Begin form bound to the contract. It takes a prebuilt ServisiRequest3 and hands it to
        ''' the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridInventureStaByte(ByVal request As LineWin.CloudRMServisi2.ServisiRequest3, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi2.ICloudRMServisi2.BeginPopulateGridInventureStaByte
            Return MyBase.Channel.BeginPopulateGridInventureStaByte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the same request the blocking overload builds, then starts the call through the
        ''' interface. The IAsyncResult can be finished with either EndPopulateGridInventureStaByte
        ''' overload.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPopulateGridInventureStaByte(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim request As LineWin.CloudRMServisi2.ServisiRequest3 = New LineWin.CloudRMServisi2.ServisiRequest3()
            request.FirmaID = FirmaID
            request.ID_ili_Skladiste = ID_ili_Skladiste
            request.VS = VS
            Return CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).BeginPopulateGridInventureStaByte(request, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the whole RobnoResponseByte for a finished call, or throws the fault the service
        ''' returned.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridInventureStaByte(ByVal result As System.IAsyncResult) As LineWin.CloudRMServisi2.RobnoResponseByte Implements LineWin.CloudRMServisi2.ICloudRMServisi2.EndPopulateGridInventureStaByte
            Return MyBase.Channel.EndPopulateGridInventureStaByte(result)
        End Function
        
        ''' <summary>
        ''' Completes the call through the interface End method, then copies IsZip and Odgovor out
        ''' and returns Bajtovi. Like the blocking form, it leaves the ByRef values unchanged if the
        ''' End call throws.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPopulateGridInventureStaByte(ByVal result As System.IAsyncResult, <System.Runtime.InteropServices.OutAttribute()> ByRef IsZip As Boolean, <System.Runtime.InteropServices.OutAttribute()> ByRef Odgovor As String) As Byte()
            Dim retVal As LineWin.CloudRMServisi2.RobnoResponseByte = CType(Me,LineWin.CloudRMServisi2.ICloudRMServisi2).EndPopulateGridInventureStaByte(result)
            IsZip = retVal.IsZip
            Odgovor = retVal.Odgovor
            Return retVal.Bajtovi
        End Function
        
        ''' <summary>
        ''' Index 0 is FirmaID, 1 is ID_ili_Skladiste and 2 is VS. It goes through the three-value
        ''' Begin, so the event-based path builds its ServisiRequest3 there as well.
        ''' </summary>
        Private Function OnBeginPopulateGridInventureStaByte(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim ID_ili_Skladiste As Integer = CType(inValues(1),Integer)
            Dim VS As Byte = CType(inValues(2),Byte)
            Return Me.BeginPopulateGridInventureStaByte(FirmaID, ID_ili_Skladiste, VS, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' GetDefaultValueForInitialization gives the ByRef locals their type's default (False and
        ''' Nothing) before the call fills them. The array order fixes where each value sits in
        ''' Results: Results(0) is IsZip, Results(1) is Odgovor and Results(2) is the byte array.
        ''' </summary>
        Private Function OnEndPopulateGridInventureStaByte(ByVal result As System.IAsyncResult) As Object()
            Dim IsZip As Boolean = Me.GetDefaultValueForInitialization(Of Boolean)
            Dim Odgovor As String = Me.GetDefaultValueForInitialization(Of String)
            Dim retVal() As Byte = Me.EndPopulateGridInventureStaByte(result, IsZip, Odgovor)
            Return New Object() {IsZip, Odgovor, retVal}
        End Function
        
        ''' <summary>
        ''' Raises PopulateGridInventureStaByteCompleted with the three-element Results, only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnPopulateGridInventureStaByteCompleted(ByVal state As Object)
            If (Not (Me.PopulateGridInventureStaByteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi2.ICloudRMServisi2).InvokeAsyncCompletedEventArgs)
                RaiseEvent PopulateGridInventureStaByteCompleted(Me, New PopulateGridInventureStaByteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the overload that takes a user state, passing Nothing, so the handler cannot
        ''' tell overlapping calls apart by UserState.
        ''' </summary>
        Public Overloads Sub PopulateGridInventureStaByteAsync(ByVal FirmaID As String, ByVal ID_ili_Skladiste As Integer, ByVal VS As Byte)
            Me.PopulateGridInventureStaByteAsync(FirmaID, ID_ili_Skladiste, VS, CType(Nothing,Object))
        End Sub
        
    End Class
    
End Namespace
