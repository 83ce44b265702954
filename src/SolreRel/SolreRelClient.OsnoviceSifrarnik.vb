' Forwards three remote operations to the SolreRel service over the WCF client channel: one
' returns a byte array for a company, month and year, and the other two return DataSets for a
' company. Each operation can be called in three ways: a blocking call, a Begin/End pair built on
' the IAsyncResult pattern, and an event-based Async method. In the event-based path, Async packs
' the arguments into an Object array and hands three private delegates to ClientBase.InvokeAsync.
' InvokeAsync calls OnBegin to start the call and OnEnd to collect its results. It then passes
' those results to OnCompleted, which raises the public Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SolreRel
    
    Partial Public Class SolreRelClient
        Inherits System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel)
        Implements LineWin.SolreRel.ISolreRel
        
        ''' <summary>
        ''' Blocks until the service replies. sMessage is ByRef, so whatever message text the
        ''' service sends back overwrites the caller's variable.
        ''' </summary>
        Public Function Elektronski_EPP_XML_ObrJed(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String) As Byte() Implements LineWin.SolreRel.ISolreRel.Elektronski_EPP_XML_ObrJed
            Return MyBase.Channel.Elektronski_EPP_XML_ObrJed(FirmaID, MJESEC, GODINA, sMessage)
        End Function
        
        ''' <summary>
        ''' Starts the call and returns at once. The message value sent back by the service does not
        ''' arrive here; it comes through the ByRef sMessage of the matching End call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginElektronski_EPP_XML_ObrJed(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginElektronski_EPP_XML_ObrJed
            Return MyBase.Channel.BeginElektronski_EPP_XML_ObrJed(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Must be given the IAsyncResult returned by the matching Begin call. It blocks until that
        ''' call finishes, then sets sMessage and returns the byte array.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndElektronski_EPP_XML_ObrJed(ByRef sMessage As String, ByVal result As System.IAsyncResult) As Byte() Implements LineWin.SolreRel.ISolreRel.EndElektronski_EPP_XML_ObrJed
            Return MyBase.Channel.EndElektronski_EPP_XML_ObrJed(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Unpacks the Object array built by Elektronski_EPP_XML_ObrJedAsync. Positions 0 to 3 must
        ''' match that packing order, or a CType here fails at run time.
        ''' </summary>
        Private Function OnBeginElektronski_EPP_XML_ObrJed(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim MJESEC As Short = CType(inValues(1),Short)
            Dim GODINA As Short = CType(inValues(2),Short)
            Dim sMessage As String = CType(inValues(3),String)
            Return Me.BeginElektronski_EPP_XML_ObrJed(FirmaID, MJESEC, GODINA, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the out value and the return value together as one array, in the order message
        ''' then bytes. The completed event's Results holds exactly this array, so changing the
        ''' order changes what its readers get.
        ''' </summary>
        Private Function OnEndElektronski_EPP_XML_ObrJed(ByVal result As System.IAsyncResult) As Object()
            ' Starts as the default String value (Nothing) and is filled in by End through the
            ' ByRef parameter.
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal() As Byte = Me.EndElektronski_EPP_XML_ObrJed(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Runs through InvokeAsync's completion step. State is the InvokeAsyncCompletedEventArgs
        ''' it builds, holding either the results or the error.
        ''' </summary>
        Private Sub OnElektronski_EPP_XML_ObrJedCompleted(ByVal state As Object)
            ' The hidden event backing field is Nothing when no handler is attached. In that case
            ' the results are dropped and no event args are built.
            If (Not (Me.Elektronski_EPP_XML_ObrJedCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent Elektronski_EPP_XML_ObrJedCompleted(Me, New Elektronski_EPP_XML_ObrJedCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState. Here sMessage is ByVal, so the caller's variable is never
        ''' updated; the returned message is available only in the completed event.
        ''' </summary>
        Public Overloads Sub Elektronski_EPP_XML_ObrJedAsync(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String)
            Me.Elektronski_EPP_XML_ObrJedAsync(FirmaID, MJESEC, GODINA, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns before the call finishes; the outcome, including any exception from End, is
        ''' reported through the Elektronski_EPP_XML_ObrJedCompleted event.
        ''' </summary>
        Public Overloads Sub Elektronski_EPP_XML_ObrJedAsync(ByVal FirmaID As String, ByVal MJESEC As Short, ByVal GODINA As Short, ByVal sMessage As String, ByVal userState As Object)
            ' The three delegates are created on the first call and kept, so later calls reuse the
            ' same instances instead of allocating new ones.
            If (Me.onBeginElektronski_EPP_XML_ObrJedDelegate Is Nothing) Then
                Me.onBeginElektronski_EPP_XML_ObrJedDelegate = AddressOf Me.OnBeginElektronski_EPP_XML_ObrJed
            End If
            If (Me.onEndElektronski_EPP_XML_ObrJedDelegate Is Nothing) Then
                Me.onEndElektronski_EPP_XML_ObrJedDelegate = AddressOf Me.OnEndElektronski_EPP_XML_ObrJed
            End If
            If (Me.onElektronski_EPP_XML_ObrJedCompletedDelegate Is Nothing) Then
                Me.onElektronski_EPP_XML_ObrJedCompletedDelegate = AddressOf Me.OnElektronski_EPP_XML_ObrJedCompleted
            End If
            ' The argument array order FirmaID, MJESEC, GODINA, sMessage is the order
            ' OnBeginElektronski_EPP_XML_ObrJed reads by index.
            MyBase.InvokeAsync(Me.onBeginElektronski_EPP_XML_ObrJedDelegate, New Object() {FirmaID, MJESEC, GODINA, sMessage}, Me.onEndElektronski_EPP_XML_ObrJedDelegate, Me.onElektronski_EPP_XML_ObrJedCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking grid fetch; the service may replace sMessage with its own text alongside the
        ''' returned DataSet.
        ''' </summary>
        Public Function OsnoviceSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.OsnoviceSifrarnik_PopulateGrid
            Return MyBase.Channel.OsnoviceSifrarnik_PopulateGrid(FirmaID, sMessage)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOsnoviceSifrarnik_PopulateGrid(ByVal FirmaID As String, ByRef sMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginOsnoviceSifrarnik_PopulateGrid
            Return MyBase.Channel.BeginOsnoviceSifrarnik_PopulateGrid(FirmaID, sMessage, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOsnoviceSifrarnik_PopulateGrid(ByRef sMessage As String, ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndOsnoviceSifrarnik_PopulateGrid
            Return MyBase.Channel.EndOsnoviceSifrarnik_PopulateGrid(sMessage, result)
        End Function
        
        ''' <summary>
        ''' Indices 0 and 1 mirror the two-element array built in
        ''' OsnoviceSifrarnik_PopulateGridAsync.
        ''' </summary>
        Private Function OnBeginOsnoviceSifrarnik_PopulateGrid(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Dim sMessage As String = CType(inValues(1),String)
            Return Me.BeginOsnoviceSifrarnik_PopulateGrid(FirmaID, sMessage, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Builds the result array with the message first and the DataSet second, as
        ''' OnOsnoviceSifrarnik_PopulateGridCompleted later passes on through e.Results.
        ''' </summary>
        Private Function OnEndOsnoviceSifrarnik_PopulateGrid(ByVal result As System.IAsyncResult) As Object()
            Dim sMessage As String = Me.GetDefaultValueForInitialization(Of String)()
            Dim retVal As System.Data.DataSet = Me.EndOsnoviceSifrarnik_PopulateGrid(sMessage, result)
            Return New Object() {sMessage, retVal}
        End Function
        
        ''' <summary>
        ''' Copies the results, error, cancellation flag and user state from the base event args
        ''' into the operation-specific event args before raising the event.
        ''' </summary>
        Private Sub OnOsnoviceSifrarnik_PopulateGridCompleted(ByVal state As Object)
            If (Not (Me.OsnoviceSifrarnik_PopulateGridCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsnoviceSifrarnik_PopulateGridCompleted(Me, New OsnoviceSifrarnik_PopulateGridCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        Public Overloads Sub OsnoviceSifrarnik_PopulateGridAsync(ByVal FirmaID As String, ByVal sMessage As String)
            Me.OsnoviceSifrarnik_PopulateGridAsync(FirmaID, sMessage, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed through InvokeAsync unchanged and comes back in the completed event.
        ''' Callers can use it to tell apart overlapping requests on the same client.
        ''' </summary>
        Public Overloads Sub OsnoviceSifrarnik_PopulateGridAsync(ByVal FirmaID As String, ByVal sMessage As String, ByVal userState As Object)
            If (Me.onBeginOsnoviceSifrarnik_PopulateGridDelegate Is Nothing) Then
                Me.onBeginOsnoviceSifrarnik_PopulateGridDelegate = AddressOf Me.OnBeginOsnoviceSifrarnik_PopulateGrid
            End If
            If (Me.onEndOsnoviceSifrarnik_PopulateGridDelegate Is Nothing) Then
                Me.onEndOsnoviceSifrarnik_PopulateGridDelegate = AddressOf Me.OnEndOsnoviceSifrarnik_PopulateGrid
            End If
            If (Me.onOsnoviceSifrarnik_PopulateGridCompletedDelegate Is Nothing) Then
                Me.onOsnoviceSifrarnik_PopulateGridCompletedDelegate = AddressOf Me.OnOsnoviceSifrarnik_PopulateGridCompleted
            End If
            ' sMessage is sent only as an input value here; the reply's message comes back as the
            ' first element of the completed event's results.
            MyBase.InvokeAsync(Me.onBeginOsnoviceSifrarnik_PopulateGridDelegate, New Object() {FirmaID, sMessage}, Me.onEndOsnoviceSifrarnik_PopulateGridDelegate, Me.onOsnoviceSifrarnik_PopulateGridCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Takes no message parameter, so the service returns only a DataSet and the result array
        ''' in OnEnd has a single element.
        ''' </summary>
        Public Function OsnoviceDodaciSifrarnik_PopulateLookup(ByVal FirmaID As String) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.OsnoviceDodaciSifrarnik_PopulateLookup
            Return MyBase.Channel.OsnoviceDodaciSifrarnik_PopulateLookup(FirmaID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginOsnoviceDodaciSifrarnik_PopulateLookup(ByVal FirmaID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements LineWin.SolreRel.ISolreRel.BeginOsnoviceDodaciSifrarnik_PopulateLookup
            Return MyBase.Channel.BeginOsnoviceDodaciSifrarnik_PopulateLookup(FirmaID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndOsnoviceDodaciSifrarnik_PopulateLookup(ByVal result As System.IAsyncResult) As System.Data.DataSet Implements LineWin.SolreRel.ISolreRel.EndOsnoviceDodaciSifrarnik_PopulateLookup
            Return MyBase.Channel.EndOsnoviceDodaciSifrarnik_PopulateLookup(result)
        End Function
        
        ''' <summary>
        ''' Only one argument is packed, so index 0 is the only slot read.
        ''' </summary>
        Private Function OnBeginOsnoviceDodaciSifrarnik_PopulateLookup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim FirmaID As String = CType(inValues(0),String)
            Return Me.BeginOsnoviceDodaciSifrarnik_PopulateLookup(FirmaID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Unlike the other two operations, there is no out value to collect, so End takes only the
        ''' IAsyncResult.
        ''' </summary>
        Private Function OnEndOsnoviceDodaciSifrarnik_PopulateLookup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As System.Data.DataSet = Me.EndOsnoviceDodaciSifrarnik_PopulateLookup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises the event only when at least one handler is attached, as with the other two
        ''' operations.
        ''' </summary>
        Private Sub OnOsnoviceDodaciSifrarnik_PopulateLookupCompleted(ByVal state As Object)
            If (Not (Me.OsnoviceDodaciSifrarnik_PopulateLookupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of LineWin.SolreRel.ISolreRel).InvokeAsyncCompletedEventArgs)
                RaiseEvent OsnoviceDodaciSifrarnik_PopulateLookupCompleted(Me, New OsnoviceDodaciSifrarnik_PopulateLookupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so handlers of the completed event see no user state for
        ''' requests started through this overload.
        ''' </summary>
        Public Overloads Sub OsnoviceDodaciSifrarnik_PopulateLookupAsync(ByVal FirmaID As String)
            Me.OsnoviceDodaciSifrarnik_PopulateLookupAsync(FirmaID, Nothing)
        End Sub
        
    End Class
    
End Namespace
