' Forwards a family of report operations, each returning a DataSet, plus a POS_RacunIzPredracuna
' call, from this client to the WCF service channel. Each report operation is offered in three
' styles: a blocking call, a Begin/End pair over IAsyncResult, and an event-based ...Async method.
' The event-based path packs the arguments into an Object array and hands it to
' ClientBase.InvokeAsync along with three cached delegates. The OnBegin method unpacks that array
' by position and calls the Begin method; OnEnd calls the End method and wraps the DataSet in a
' one-element array; OnCompleted turns ClientBase's completion arguments into the operation's
' typed Completed event. The array order built in each Async method must therefore match the
' indexes read in its OnBegin method.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.ServiceModel

Namespace CloudRMServisi3
    
    Partial Public Class CloudRMServisi3Client
        Inherits System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3)
        Implements LineWin.CloudRMServisi3.ICloudRMServisi3
        
        ''' <summary>
        ''' Event-based entry point for the PoSmjeni report. It returns at once, and the result
        ''' arrives through the matching Completed event rather than a return value. userState is
        ''' handed to InvokeAsync and comes back in the event arguments, so a caller with several
        ''' requests in flight can tell their completions apart.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoSmjeniReportAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte, ByVal userState As Object)
            ' Each of the three delegates is created on the first call only and kept in a field.
            ' Later calls on the same client reuse those delegate objects instead of allocating
            ' new ones.
            If (Me.onBeginPrometSmjene_PoSmjeniReportDelegate Is Nothing) Then
                Me.onBeginPrometSmjene_PoSmjeniReportDelegate = AddressOf Me.OnBeginPrometSmjene_PoSmjeniReport
            End If
            If (Me.onEndPrometSmjene_PoSmjeniReportDelegate Is Nothing) Then
                Me.onEndPrometSmjene_PoSmjeniReportDelegate = AddressOf Me.OnEndPrometSmjene_PoSmjeniReport
            End If
            If (Me.onPrometSmjene_PoSmjeniReportCompletedDelegate Is Nothing) Then
                Me.onPrometSmjene_PoSmjeniReportCompletedDelegate = AddressOf Me.OnPrometSmjene_PoSmjeniReportCompleted
            End If
            ' The array order, FirmaID at index 0 through PoArtiklima at index 7, is what the
            ' OnBegin method for this operation reads back by position. Inserting or reordering a
            ' parameter here without changing that reader shifts every later value into the wrong
            ' slot.
            MyBase.InvokeAsync(Me.onBeginPrometSmjene_PoSmjeniReportDelegate, New Object() {FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, PoArtiklima}, Me.onEndPrometSmjene_PoSmjeniReportDelegate, Me.onPrometSmjene_PoSmjeniReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits on the channel until the service replies with a DataSet for the
        ''' OdDatuma to DoDatuma range. Any fault or communication error raised by the channel
        ''' reaches the caller directly, because nothing here catches it.
        ''' </summary>
        Public Function PrometSmjene_PoDatumuReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PrometSmjene_PoDatumuReport
            ' MyBase.Channel is ClientBase's channel to the service. All arguments pass through
            ' unchanged, so the client itself does not check the date order or the values of the
            ' Byte flags.
            Return MyBase.Channel.PrometSmjene_PoDatumuReport(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, PoArtiklima)
        End Function
        
        ''' <summary>
        ''' The Advanced editor-browsable state hides this Begin/End pair from IntelliSense under
        ''' default settings. It has no effect at run time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrometSmjene_PoDatumuReport(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrometSmjene_PoDatumuReport
            ' Starts the request and returns an IAsyncResult immediately. callback runs when the
            ' reply is ready, and asyncState is available from the IAsyncResult's AsyncState
            ' property.
            Return MyBase.Channel.BeginPrometSmjene_PoDatumuReport(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, PoArtiklima, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Should receive the IAsyncResult returned by BeginPrometSmjene_PoDatumuReport. It blocks
        ''' if the reply has not yet arrived and rethrows any fault the call produced.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrometSmjene_PoDatumuReport(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrometSmjene_PoDatumuReport
            Return MyBase.Channel.EndPrometSmjene_PoDatumuReport(result)
        End Function
        
        ''' <summary>
        ''' ClientBase.InvokeAsync calls this with the array built in
        ''' PrometSmjene_PoDatumuReportAsync. Each element is converted back to its declared type,
        ''' then the Begin call starts, with callback and asyncState passed through untouched so
        ''' ClientBase can track the operation.
        ''' </summary>
        Private Function OnBeginPrometSmjene_PoDatumuReport(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Indexes 0 to 7 mirror the packing order in PrometSmjene_PoDatumuReportAsync. Each
            ' CType recovers the value that the Async method boxed at that position.
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            ' For this operation, VS sits at index 2 and the two dates at indexes 3 and 4. The
            ' Pumpe variants have no VS, so in those methods index 2 holds the first shift or date
            ' instead.
            Dim VS As Short = CType(inValues(2),Short)
            Dim OdDatuma As Date = CType(inValues(3),Date)
            Dim DoDatuma As Date = CType(inValues(4),Date)
            Dim DnevnaObrada As Byte = CType(inValues(5),Byte)
            Dim SamoSaKase As Byte = CType(inValues(6),Byte)
            Dim PoArtiklima As Byte = CType(inValues(7),Byte)
            Return Me.BeginPrometSmjene_PoDatumuReport(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, PoArtiklima, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Runs once the reply is available. It calls the End method and wraps the DataSet as the
        ''' sole element of an Object array. ClientBase stores that array as Results in the
        ''' completion arguments it later passes to OnPrometSmjene_PoDatumuReportCompleted. If End
        ''' throws, ClientBase records the exception as Error instead of Results.
        ''' </summary>
        Private Function OnEndPrometSmjene_PoDatumuReport(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrometSmjene_PoDatumuReport(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' ClientBase posts this completion callback through the operation context it captured when
        ''' InvokeAsync was called. Under a UI synchronization context, it therefore runs on that
        ''' context's thread.
        ''' </summary>
        Private Sub OnPrometSmjene_PoDatumuReportCompleted(ByVal state As Object)
            ' PrometSmjene_PoDatumuReportCompletedEvent is the backing delegate Visual Basic
            ' generates for the event, and it is Nothing while no handler is attached. In that
            ' case the completion, including any Error, is dropped without notice.
            If (Not (Me.PrometSmjene_PoDatumuReportCompletedEvent) Is Nothing) Then
                ' state is the InvokeAsyncCompletedEventArgs ClientBase built for this call. Its
                ' Results is the array returned by OnEndPrometSmjene_PoDatumuReport.
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed unchanged into the typed
                ' event arguments that handlers receive.
                RaiseEvent PrometSmjene_PoDatumuReportCompleted(Me, New PrometSmjene_PoDatumuReportCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, for callers who start only one
        ''' request at a time or do not need to match completions.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoDatumuReportAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte)
            Me.PrometSmjene_PoDatumuReportAsync(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, PoArtiklima, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the PoSmjeni overload, but this operation keeps its own trio of delegate
        ''' fields, so caching for one operation never affects another.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoDatumuReportAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal PoArtiklima As Byte, ByVal userState As Object)
            If (Me.onBeginPrometSmjene_PoDatumuReportDelegate Is Nothing) Then
                Me.onBeginPrometSmjene_PoDatumuReportDelegate = AddressOf Me.OnBeginPrometSmjene_PoDatumuReport
            End If
            If (Me.onEndPrometSmjene_PoDatumuReportDelegate Is Nothing) Then
                Me.onEndPrometSmjene_PoDatumuReportDelegate = AddressOf Me.OnEndPrometSmjene_PoDatumuReport
            End If
            If (Me.onPrometSmjene_PoDatumuReportCompletedDelegate Is Nothing) Then
                Me.onPrometSmjene_PoDatumuReportCompletedDelegate = AddressOf Me.OnPrometSmjene_PoDatumuReportCompleted
            End If
            ' Builds an eight-element array with the two Date values at indexes 3 and 4, matching
            ' the reads in OnBeginPrometSmjene_PoDatumuReport.
            MyBase.InvokeAsync(Me.onBeginPrometSmjene_PoDatumuReportDelegate, New Object() {FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, PoArtiklima}, Me.onEndPrometSmjene_PoDatumuReportDelegate, Me.onPrometSmjene_PoDatumuReportCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking per-shift Pumpe report. Unlike PoSmjeniReport, it takes no VS and ends with an
        ''' isGorivo Byte; the remaining arguments go to the channel unchanged.
        ''' </summary>
        Public Function PrometSmjene_PoSmjeniReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PrometSmjene_PoSmjeniReportPumpe
            Return MyBase.Channel.PrometSmjene_PoSmjeniReportPumpe(FirmaID, Skladiste, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, isGorivo)
        End Function
        
        ''' <summary>
        ''' Hidden from IntelliSense like the other Begin/End members; it starts the Pumpe request
        ''' and returns its IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrometSmjene_PoSmjeniReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrometSmjene_PoSmjeniReportPumpe
            Return MyBase.Channel.BeginPrometSmjene_PoSmjeniReportPumpe(FirmaID, Skladiste, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, isGorivo, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes the request started by BeginPrometSmjene_PoSmjeniReportPumpe and returns its
        ''' DataSet, rethrowing any fault from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrometSmjene_PoSmjeniReportPumpe(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrometSmjene_PoSmjeniReportPumpe
            Return MyBase.Channel.EndPrometSmjene_PoSmjeniReportPumpe(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the seven-element array built in PrometSmjene_PoSmjeniReportPumpeAsync and
        ''' starts the Begin call.
        ''' </summary>
        Private Function OnBeginPrometSmjene_PoSmjeniReportPumpe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            ' With VS absent, OdSmjene sits at index 2 and DoSmjene at index 3. Compared with the
            ' VS-carrying operations, everything after Skladiste is one slot earlier.
            Dim OdSmjene As Integer = CType(inValues(2),Integer)
            Dim DoSmjene As Integer = CType(inValues(3),Integer)
            Dim DnevnaObrada As Byte = CType(inValues(4),Byte)
            Dim SamoSaKase As Byte = CType(inValues(5),Byte)
            ' isGorivo is the last element, at index 6, so the array length here is 7, not 8.
            Dim isGorivo As Byte = CType(inValues(6),Byte)
            Return Me.BeginPrometSmjene_PoSmjeniReportPumpe(FirmaID, Skladiste, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, isGorivo, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the DataSet as the single element that becomes Results in the completion
        ''' arguments.
        ''' </summary>
        Private Function OnEndPrometSmjene_PoSmjeniReportPumpe(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrometSmjene_PoSmjeniReportPumpe(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPrometSmjene_PoSmjeniReportPumpeCompleted(ByVal state As Object)
            ' With no subscriber to PrometSmjene_PoSmjeniReportPumpeCompleted, the result and any
            ' error from the Async call are discarded.
            If (Not (Me.PrometSmjene_PoSmjeniReportPumpeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrometSmjene_PoSmjeniReportPumpeCompleted(Me, New PrometSmjene_PoSmjeniReportPumpeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoSmjeniReportPumpeAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte)
            Me.PrometSmjene_PoSmjeniReportPumpeAsync(FirmaID, Skladiste, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, isGorivo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the delegates for this operation, then queues the call through
        ''' ClientBase.InvokeAsync.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoSmjeniReportPumpeAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte, ByVal userState As Object)
            If (Me.onBeginPrometSmjene_PoSmjeniReportPumpeDelegate Is Nothing) Then
                Me.onBeginPrometSmjene_PoSmjeniReportPumpeDelegate = AddressOf Me.OnBeginPrometSmjene_PoSmjeniReportPumpe
            End If
            If (Me.onEndPrometSmjene_PoSmjeniReportPumpeDelegate Is Nothing) Then
                Me.onEndPrometSmjene_PoSmjeniReportPumpeDelegate = AddressOf Me.OnEndPrometSmjene_PoSmjeniReportPumpe
            End If
            If (Me.onPrometSmjene_PoSmjeniReportPumpeCompletedDelegate Is Nothing) Then
                Me.onPrometSmjene_PoSmjeniReportPumpeCompletedDelegate = AddressOf Me.OnPrometSmjene_PoSmjeniReportPumpeCompleted
            End If
            ' Element order must match the reads in OnBeginPrometSmjene_PoSmjeniReportPumpe:
            ' FirmaID, Skladiste, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, isGorivo.
            MyBase.InvokeAsync(Me.onBeginPrometSmjene_PoSmjeniReportPumpeDelegate, New Object() {FirmaID, Skladiste, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, isGorivo}, Me.onEndPrometSmjene_PoSmjeniReportPumpeDelegate, Me.onPrometSmjene_PoSmjeniReportPumpeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking date-range Pumpe report with the same argument shape as the per-shift one, but
        ''' with Date bounds in place of shift numbers.
        ''' </summary>
        Public Function PrometSmjene_PoDatumuReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PrometSmjene_PoDatumuReportPumpe
            Return MyBase.Channel.PrometSmjene_PoDatumuReportPumpe(FirmaID, Skladiste, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, isGorivo)
        End Function
        
        ''' <summary>
        ''' Starts the date-range Pumpe request without blocking; asyncState comes back through the
        ''' returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrometSmjene_PoDatumuReportPumpe(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrometSmjene_PoDatumuReportPumpe
            Return MyBase.Channel.BeginPrometSmjene_PoDatumuReportPumpe(FirmaID, Skladiste, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, isGorivo, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the DataSet for the IAsyncResult from BeginPrometSmjene_PoDatumuReportPumpe,
        ''' blocking until the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrometSmjene_PoDatumuReportPumpe(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrometSmjene_PoDatumuReportPumpe
            Return MyBase.Channel.EndPrometSmjene_PoDatumuReportPumpe(result)
        End Function
        
        ''' <summary>
        ''' Unpacks by position and restarts the call as a Begin request for ClientBase.
        ''' </summary>
        Private Function OnBeginPrometSmjene_PoDatumuReportPumpe(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            ' OdDatuma is read at index 2 and DoDatuma at index 3, the same slots the per-shift
            ' Pumpe variant uses for OdSmjene and DoSmjene.
            Dim OdDatuma As Date = CType(inValues(2),Date)
            Dim DoDatuma As Date = CType(inValues(3),Date)
            Dim DnevnaObrada As Byte = CType(inValues(4),Byte)
            Dim SamoSaKase As Byte = CType(inValues(5),Byte)
            Dim isGorivo As Byte = CType(inValues(6),Byte)
            Return Me.BeginPrometSmjene_PoDatumuReportPumpe(FirmaID, Skladiste, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, isGorivo, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Its one-element array becomes e.Results in OnPrometSmjene_PoDatumuReportPumpeCompleted.
        ''' </summary>
        Private Function OnEndPrometSmjene_PoDatumuReportPumpe(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrometSmjene_PoDatumuReportPumpe(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPrometSmjene_PoDatumuReportPumpeCompleted(ByVal state As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.PrometSmjene_PoDatumuReportPumpeCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrometSmjene_PoDatumuReportPumpeCompleted(Me, New PrometSmjene_PoDatumuReportPumpeCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no userState.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoDatumuReportPumpeAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte)
            Me.PrometSmjene_PoDatumuReportPumpeAsync(FirmaID, Skladiste, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, isGorivo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based date-range Pumpe call; the result arrives through
        ''' PrometSmjene_PoDatumuReportPumpeCompleted.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoDatumuReportPumpeAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal isGorivo As Byte, ByVal userState As Object)
            If (Me.onBeginPrometSmjene_PoDatumuReportPumpeDelegate Is Nothing) Then
                Me.onBeginPrometSmjene_PoDatumuReportPumpeDelegate = AddressOf Me.OnBeginPrometSmjene_PoDatumuReportPumpe
            End If
            If (Me.onEndPrometSmjene_PoDatumuReportPumpeDelegate Is Nothing) Then
                Me.onEndPrometSmjene_PoDatumuReportPumpeDelegate = AddressOf Me.OnEndPrometSmjene_PoDatumuReportPumpe
            End If
            If (Me.onPrometSmjene_PoDatumuReportPumpeCompletedDelegate Is Nothing) Then
                Me.onPrometSmjene_PoDatumuReportPumpeCompletedDelegate = AddressOf Me.OnPrometSmjene_PoDatumuReportPumpeCompleted
            End If
            ' Packs seven values with the two dates at indexes 2 and 3, matching
            ' OnBeginPrometSmjene_PoDatumuReportPumpe.
            MyBase.InvokeAsync(Me.onBeginPrometSmjene_PoDatumuReportPumpeDelegate, New Object() {FirmaID, Skladiste, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, isGorivo}, Me.onEndPrometSmjene_PoDatumuReportPumpeDelegate, Me.onPrometSmjene_PoDatumuReportPumpeCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking per-shift Rekap call. It carries VS like PoSmjeniReport, but has no third Byte
        ''' flag, so it takes seven arguments.
        ''' </summary>
        Public Function PrometSmjene_PoSmjeniPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PrometSmjene_PoSmjeniPumpeRekap
            Return MyBase.Channel.PrometSmjene_PoSmjeniPumpeRekap(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase)
        End Function
        
        ''' <summary>
        ''' Begin half of the per-shift Rekap pair, hidden from IntelliSense by default.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrometSmjene_PoSmjeniPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrometSmjene_PoSmjeniPumpeRekap
            Return MyBase.Channel.BeginPrometSmjene_PoSmjeniPumpeRekap(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End half; pass it the IAsyncResult from BeginPrometSmjene_PoSmjeniPumpeRekap.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrometSmjene_PoSmjeniPumpeRekap(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrometSmjene_PoSmjeniPumpeRekap
            Return MyBase.Channel.EndPrometSmjene_PoSmjeniPumpeRekap(result)
        End Function
        
        ''' <summary>
        ''' Reads the array from PrometSmjene_PoSmjeniPumpeRekapAsync, in which VS is back at index
        ''' 2 and the shifts are at indexes 3 and 4.
        ''' </summary>
        Private Function OnBeginPrometSmjene_PoSmjeniPumpeRekap(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            Dim VS As Short = CType(inValues(2),Short)
            Dim OdSmjene As Integer = CType(inValues(3),Integer)
            Dim DoSmjene As Integer = CType(inValues(4),Integer)
            Dim DnevnaObrada As Byte = CType(inValues(5),Byte)
            ' SamoSaKase at index 6 is the last element, because this operation has neither
            ' PoArtiklima nor isGorivo.
            Dim SamoSaKase As Byte = CType(inValues(6),Byte)
            Return Me.BeginPrometSmjene_PoSmjeniPumpeRekap(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Packages the Rekap DataSet for ClientBase's completion arguments.
        ''' </summary>
        Private Function OnEndPrometSmjene_PoSmjeniPumpeRekap(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrometSmjene_PoSmjeniPumpeRekap(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPrometSmjene_PoSmjeniPumpeRekapCompleted(ByVal state As Object)
            ' Completion for the per-shift Rekap is delivered only to attached handlers of
            ' PrometSmjene_PoSmjeniPumpeRekapCompleted.
            If (Not (Me.PrometSmjene_PoSmjeniPumpeRekapCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrometSmjene_PoSmjeniPumpeRekapCompleted(Me, New PrometSmjene_PoSmjeniPumpeRekapCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoSmjeniPumpeRekapAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte)
            Me.PrometSmjene_PoSmjeniPumpeRekapAsync(FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase, Nothing)
        End Sub
        
        Public Overloads Sub PrometSmjene_PoSmjeniPumpeRekapAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdSmjene As Integer, ByVal DoSmjene As Integer, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal userState As Object)
            If (Me.onBeginPrometSmjene_PoSmjeniPumpeRekapDelegate Is Nothing) Then
                Me.onBeginPrometSmjene_PoSmjeniPumpeRekapDelegate = AddressOf Me.OnBeginPrometSmjene_PoSmjeniPumpeRekap
            End If
            If (Me.onEndPrometSmjene_PoSmjeniPumpeRekapDelegate Is Nothing) Then
                Me.onEndPrometSmjene_PoSmjeniPumpeRekapDelegate = AddressOf Me.OnEndPrometSmjene_PoSmjeniPumpeRekap
            End If
            If (Me.onPrometSmjene_PoSmjeniPumpeRekapCompletedDelegate Is Nothing) Then
                Me.onPrometSmjene_PoSmjeniPumpeRekapCompletedDelegate = AddressOf Me.OnPrometSmjene_PoSmjeniPumpeRekapCompleted
            End If
            ' Packs seven values in the order OnBeginPrometSmjene_PoSmjeniPumpeRekap expects, then
            ' queues the call through ClientBase.
            MyBase.InvokeAsync(Me.onBeginPrometSmjene_PoSmjeniPumpeRekapDelegate, New Object() {FirmaID, Skladiste, VS, OdSmjene, DoSmjene, DnevnaObrada, SamoSaKase}, Me.onEndPrometSmjene_PoSmjeniPumpeRekapDelegate, Me.onPrometSmjene_PoSmjeniPumpeRekapCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking date-range Rekap call with VS and seven arguments in total.
        ''' </summary>
        Public Function PrometSmjene_PoDatumuPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.PrometSmjene_PoDatumuPumpeRekap
            Return MyBase.Channel.PrometSmjene_PoDatumuPumpeRekap(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase)
        End Function
        
        ''' <summary>
        ''' Starts the date-range Rekap request without blocking.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPrometSmjene_PoDatumuPumpeRekap(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPrometSmjene_PoDatumuPumpeRekap
            Return MyBase.Channel.BeginPrometSmjene_PoDatumuPumpeRekap(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the date-range Rekap request and returns its DataSet.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndPrometSmjene_PoDatumuPumpeRekap(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.CloudRMServisi3.ICloudRMServisi3.EndPrometSmjene_PoDatumuPumpeRekap
            Return MyBase.Channel.EndPrometSmjene_PoDatumuPumpeRekap(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the dates at indexes 3 and 4, after VS at index 2, and starts the Begin call.
        ''' </summary>
        Private Function OnBeginPrometSmjene_PoDatumuPumpeRekap(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim Skladiste As Integer = CType(inValues(1),Integer)
            Dim VS As Short = CType(inValues(2),Short)
            Dim OdDatuma As Date = CType(inValues(3),Date)
            Dim DoDatuma As Date = CType(inValues(4),Date)
            Dim DnevnaObrada As Byte = CType(inValues(5),Byte)
            Dim SamoSaKase As Byte = CType(inValues(6),Byte)
            Return Me.BeginPrometSmjene_PoDatumuPumpeRekap(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the result so the Completed handler receives it through e.Results.
        ''' </summary>
        Private Function OnEndPrometSmjene_PoDatumuPumpeRekap(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndPrometSmjene_PoDatumuPumpeRekap(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnPrometSmjene_PoDatumuPumpeRekapCompleted(ByVal state As Object)
            ' With no handler attached, the date-range Rekap completion is dropped.
            If (Not (Me.PrometSmjene_PoDatumuPumpeRekapCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.CloudRMServisi3.ICloudRMServisi3).InvokeAsyncCompletedEventArgs)
                RaiseEvent PrometSmjene_PoDatumuPumpeRekapCompleted(Me, New PrometSmjene_PoDatumuPumpeRekapCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that starts the call with no userState.
        ''' </summary>
        Public Overloads Sub PrometSmjene_PoDatumuPumpeRekapAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte)
            Me.PrometSmjene_PoDatumuPumpeRekapAsync(FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase, Nothing)
        End Sub
        
        Public Overloads Sub PrometSmjene_PoDatumuPumpeRekapAsync(ByVal FirmaID As String, ByVal Skladiste As Integer, ByVal VS As Short, ByVal OdDatuma As Date, ByVal DoDatuma As Date, ByVal DnevnaObrada As Byte, ByVal SamoSaKase As Byte, ByVal userState As Object)
            If (Me.onBeginPrometSmjene_PoDatumuPumpeRekapDelegate Is Nothing) Then
                Me.onBeginPrometSmjene_PoDatumuPumpeRekapDelegate = AddressOf Me.OnBeginPrometSmjene_PoDatumuPumpeRekap
            End If
            If (Me.onEndPrometSmjene_PoDatumuPumpeRekapDelegate Is Nothing) Then
                Me.onEndPrometSmjene_PoDatumuPumpeRekapDelegate = AddressOf Me.OnEndPrometSmjene_PoDatumuPumpeRekap
            End If
            If (Me.onPrometSmjene_PoDatumuPumpeRekapCompletedDelegate Is Nothing) Then
                Me.onPrometSmjene_PoDatumuPumpeRekapCompletedDelegate = AddressOf Me.OnPrometSmjene_PoDatumuPumpeRekapCompleted
            End If
            ' The array order, with VS at index 2 and dates at indexes 3 and 4, must stay in step
            ' with OnBeginPrometSmjene_PoDatumuPumpeRekap.
            MyBase.InvokeAsync(Me.onBeginPrometSmjene_PoDatumuPumpeRekapDelegate, New Object() {FirmaID, Skladiste, VS, OdDatuma, DoDatuma, DnevnaObrada, SamoSaKase}, Me.onEndPrometSmjene_PoDatumuPumpeRekapDelegate, Me.onPrometSmjene_PoDatumuPumpeRekapCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Message-contract form that takes a whole POSKasaRequest and returns the ResponseDT
        ''' wrapper as received from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function POS_RacunIzPredracuna(ByVal request As LineWin.CloudRMServisi3.POSKasaRequest) As LineWin.CloudRMServisi3.ResponseDT Implements LineWin.CloudRMServisi3.ICloudRMServisi3.POS_RacunIzPredracuna
            Return MyBase.Channel.POS_RacunIzPredracuna(request)
        End Function
        
        ''' <summary>
        ''' Unwrapped overload: it fills a POSKasaRequest from four arguments, makes the blocking
        ''' call, and splits the ResponseDT into the returned DataTable and the ByRef sMessage.
        ''' Skladiste is Short here, while the report operations use Integer.
        ''' </summary>
        Public Function POS_RacunIzPredracuna(ByVal FirmaID As String, ByVal Skladiste As Short, ByVal Dok As String, ByVal GodinaRacuna As Integer, <System.Runtime.InteropServices.OutAttribute()> ByRef sMessage As String) As System.Data.DataTable
            Dim inValue As LineWin.CloudRMServisi3.POSKasaRequest = New LineWin.CloudRMServisi3.POSKasaRequest()
            inValue.FirmaID = FirmaID
            inValue.Skladiste = Skladiste
            inValue.Dok = Dok
            inValue.GodinaRacuna = GodinaRacuna
            ' Casting Me to the interface routes the call through the Implements member above, the
            ' message-contract overload, rather than this overload of the same name.
            Dim retVal As LineWin.CloudRMServisi3.ResponseDT = CType(Me,LineWin.CloudRMServisi3.ICloudRMServisi3).POS_RacunIzPredracuna(inValue)
            ' Both sMessage and retDT are read from the response, so a Nothing response would
            ' throw here before either value reached the caller.
            sMessage = retVal.sMessage
            Return retVal.retDT
        End Function
        
        ''' <summary>
        ''' Begin half for the message-contract form. It takes the request object directly, and its
        ''' result is collected by passing the returned IAsyncResult to the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginPOS_RacunIzPredracuna(ByVal request As LineWin.CloudRMServisi3.POSKasaRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.CloudRMServisi3.ICloudRMServisi3.BeginPOS_RacunIzPredracuna
            Return MyBase.Channel.BeginPOS_RacunIzPredracuna(request, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
